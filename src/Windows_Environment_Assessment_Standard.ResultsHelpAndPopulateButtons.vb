' Handles the form's copy, report, help and populate buttons. The system and video copy handlers
' build CRLF-separated text from on-screen labels, list views, a WMI object and My.Computer.Info,
' put it on the clipboard and announce it with a balloon tip from the shared NotifyIcon; the USB
' copy handlers pass their list view to CopyListViewToClipBoard. The report handlers load the file
' named by the shared LoggingFileName into rtbShowResults and switch the results panel, search
' tools, menu item and tab together, and Find Next searches that loaded text. Each help button
' turns the digits at the end of its name into intHelpItem before showing frmHelp. Each populate
' handler runs its tab's clear handler and then its gathering routine or routines; most then copy
' the list view into a grid and order the grid's columns by header name, but only when blnDoTabs
' is True and the list has items.
Imports System.IO
Imports System.ComponentModel
Imports System.Management
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Threading

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits Form


    ''' <summary>
    ''' Builds a plain-text summary of the machine and puts it on the clipboard. Label texts are
    ''' copied as they stand, so whatever caption a label carries appears in its line; the other
    ''' lines get their captions here. The order of the blocks below is the order of lines in the
    ''' copied text.
    ''' </summary>
    Private Sub BtnCopySystemInformation_Click(sender As Object, e As EventArgs) Handles btnCopySystemInformation.Click
        Dim StringToCopy As String
        Dim OsArchitecture As String
        Dim physicalMemoryMB As Integer

        ' Environment.Is64BitOperatingSystem reports the operating system, not this process, so a
        ' 32-bit build running on 64-bit Windows still writes "64-bit".
        If Environment.Is64BitOperatingSystem = False Then
            OsArchitecture = "32-bit"
        Else
            OsArchitecture = "64-bit"
        End If

        ' A new WMI object is made on each click, and the OS version, both dates, manufacturer,
        ' model, system type and Windows directory below are all read from it.
        Dim objWMI As New WMI

        ' Date.Now is read once for the date and once more for the time, each formatted with the
        ' current culture's long pattern. The operating system line joins
        ' My.Computer.Info.OSFullName, the WMI OSVersion and the architecture chosen above with "
        ' - ".
        StringToCopy = "The Computer System's Information" & ControlChars.CrLf & "Current Date/Time: " & Date.Now.ToLongDateString & "  " & Date.Now.ToLongTimeString & ControlChars.CrLf & lblCurrentUser.Text & ControlChars.CrLf & lblComputerName.Text & ControlChars.CrLf & lblProcessor.Text & ControlChars.CrLf & lblComputerVideoAdapter.Text & ControlChars.CrLf & lblDisplayResolution.Text & ControlChars.CrLf & lblIPAddress.Text & ControlChars.CrLf & lblCDriveSpace.Text & ControlChars.CrLf & "Computer Language: " & CultureInfo.CurrentCulture.DisplayName & ControlChars.CrLf & "Operating System Version: " & My.Computer.Info.OSFullName & " - " & objWMI.OSVersion & " - " & OsArchitecture & ControlChars.CrLf

        ' Inside the With block, each leading-dot member is read from the objWMI built above.
        With objWMI
            ' WindowsInstallDate and WindowsBootDate are passed through
            ' ManagementDateTimeConverter.ToDateTime, which reads the WMI DMTF form
            ' yyyymmddHHMMSS.mmmmmmsUUU and returns a local DateTime. A value not in that form
            ' makes it throw, and the exception leaves the handler before the clipboard is
            ' touched.
            StringToCopy = StringToCopy & "Operating System Installation Date: " & ManagementDateTimeConverter.ToDateTime(.WindowsInstallDate) & ControlChars.CrLf & "Operating System Last Reboot Date: " & ManagementDateTimeConverter.ToDateTime(.WindowsBootDate) & ControlChars.CrLf & "Computer Manufacturer: " & .Manufacturer & ControlChars.CrLf & "Computer Model: " & .Model & ControlChars.CrLf & "System Type: " & .SystemType & ControlChars.CrLf & lblBiosVersion.Text & ControlChars.CrLf & "Windows Directory: " & .WindowsDirectory & ControlChars.CrLf

        End With

        ' The Office version label follows the WMI block and comes before the memory lines.
        StringToCopy = StringToCopy & lblOfficeVersion.Text & ControlChars.CrLf

        ' Dividing by 1024 twice gives megabytes. CInt rounds to the nearest whole number (halves
        ' to even), but Int below truncates. So a total of 8106.6 MB shows as 8107 here and 8106
        ' under "Total Physical Memory", while 8,589,934,592 bytes shows 8192 on both lines.
        physicalMemoryMB = CInt(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024)

        ' Each Int(...) result is a Double with no fraction, so ToString prints a whole number.
        ' TotalVirtualMemory and AvailableVirtualMemory describe this process's virtual address
        ' space, so for a 64-bit process they can be far larger than the physical memory figures.
        StringToCopy = StringToCopy & "Memory: " & physicalMemoryMB.ToString & "MB RAM" & ControlChars.CrLf & "Total Physical Memory: " & Int(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024).ToString & " MB RAM" & ControlChars.CrLf & "Total Virtual Memory: " & Int(My.Computer.Info.TotalVirtualMemory / 1024 / 1024).ToString & " MB RAM" & ControlChars.CrLf & "Available Virtual Memory: " & Int(My.Computer.Info.AvailableVirtualMemory / 1024 / 1024).ToString & " MB RAM" & ControlChars.CrLf & "Available Physical Memory: " & Int(My.Computer.Info.AvailablePhysicalMemory / 1024 / 1024).ToString & " MB RAM" & ControlChars.CrLf


        ' Clipboard.SetText throws on a null or empty string, and this test keeps such text from
        ' it. The text starts with a heading line, so it is never empty at this point.
        If StringToCopy <> "" Then
            Clipboard.SetText(StringToCopy)
            NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            NotifyIcon.BalloonTipText = "The 'System Information' has been copied to the Clipboard"
            NotifyIcon.Text = "The information has been copied to the Clipboard"
            NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            ' The icon must be visible for ShowBalloonTip to show anything. The 10000 passed next
            ' is the timeout in milliseconds, which Windows may clamp.
            NotifyIcon.Visible = True
            NotifyIcon.ShowBalloonTip(10000)
            ' DoEvents processes pending window messages before the handler returns.
            Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' Both USB copy buttons pass their list view and a heading text to CopyListViewToClipBoard
    ''' rather than building the text here.
    ''' </summary>
    Private Sub btnCopyUSBControllerInformation_Click(sender As Object, e As EventArgs) Handles btnCopyUSBControllerInformation.Click
        Call CopyListViewToClipBoard(lstUSBControllerInformation, "USB Controller Information")
    End Sub
    Private Sub btnCopyUSBHubInformation_Click(sender As Object, e As EventArgs) Handles btnCopyUSBHubInformation.Click
        Call CopyListViewToClipBoard(lstUSBHubInformation, "USB Hub Information")
    End Sub

    ''' <summary>
    ''' Copies the video tab as text: a heading, the controller and screen counts, one dimensions
    ''' and working-area pair for each screen whose dimensions label is filled, then every row of
    ''' lstVideoInformation under its group header.
    ''' </summary>
    Private Sub btnCopyVideoInformation_Click(sender As Object, e As EventArgs) Handles btnCopyVideoInformation.Click
        Dim StringtoCopy As String
        ' strHolding keeps the last group header written. Because it starts empty, the first item
        ' writes its header unless that header is itself empty.
        Dim strHolding As String = ""

        ' Dashed lines set the heading and screen part apart from the grouped list that follows.
        StringtoCopy = "Video Information" & ControlChars.CrLf
        StringtoCopy = StringtoCopy & "----------------------------------------" & ControlChars.CrLf

        StringtoCopy = StringtoCopy & lblNumberControllers.Text & ControlChars.CrLf
        StringtoCopy = StringtoCopy & lblNumberOfScreens.Text & ControlChars.CrLf

        ' Add in the primary and secondary monitor information pulled from the screen settings.

        If lblPrimaryScreenDimensions.Text <> "" Then
            ' An empty dimensions label leaves out both lines for that screen. The four screen
            ' blocks are tested separately, so a filled later block is still copied after an empty
            ' earlier one.
            StringtoCopy = StringtoCopy & lblPrimaryScreenDimensions.Text & ControlChars.CrLf
            StringtoCopy = StringtoCopy & lblPrimaryScreenWorkingArea.Text & ControlChars.CrLf
        End If

        If lblSecondaryScreenDimensions.Text <> "" Then
            StringtoCopy = StringtoCopy & lblSecondaryScreenDimensions.Text & ControlChars.CrLf
            StringtoCopy = StringtoCopy & lblSecondaryScreenWorkingArea.Text & ControlChars.CrLf
        End If

        If lblTertiaryScreenDimensions.Text <> "" Then
            StringtoCopy = StringtoCopy & lblTertiaryScreenDimensions.Text & ControlChars.CrLf
            StringtoCopy = StringtoCopy & lblTertiaryScreenWorkingArea.Text & ControlChars.CrLf
        End If

        If lblQuatnernaryScreenDimensions.Text <> "" Then
            StringtoCopy = StringtoCopy & lblQuatnernaryScreenDimensions.Text & ControlChars.CrLf
            StringtoCopy = StringtoCopy & lblQuatnernaryScreenWorkingArea.Text & ControlChars.CrLf
        End If

        StringtoCopy = StringtoCopy & "----------------------------------------" & ControlChars.CrLf

        ' Items are walked by index. With no items the body never runs, and only the heading and
        ' screen part is copied.
        For intIntCounter As Integer = 0 To lstVideoInformation.Items.Count - 1
            ' A header is written whenever the group differs from the previous item's, so the
            ' items must be ordered by group. For example, groups A, A, B give headers before
            ' items 1 and 3, while A, B, A writes the A header twice. Group.ToString gives the
            ' group's header text; an item with no group has Nothing here, and the call throws.
            If strHolding <> lstVideoInformation.Items(intIntCounter).Group.ToString Then
                strHolding = lstVideoInformation.Items(intIntCounter).Group.ToString
                ' A blank line comes before each header, which is framed as -----Header-----.
                StringtoCopy = StringtoCopy & ControlChars.CrLf & "-----" & strHolding & "-----" & ControlChars.CrLf
            End If
            ' Each row becomes "text: first subitem". An item with no subitem at index 1 makes
            ' SubItems(1) throw.
            StringtoCopy = StringtoCopy & lstVideoInformation.Items(intIntCounter).Text & ": " & lstVideoInformation.Items(intIntCounter).SubItems(1).Text & ControlChars.CrLf
        Next

        ' As in the system copy, the text always starts with its heading, so this test always
        ' passes.
        If StringtoCopy <> "" Then
            Clipboard.SetText(StringtoCopy)
            NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            NotifyIcon.BalloonTipText = "The 'Video Information' has been copied to the Clipboard"
            NotifyIcon.Text = "The information has been copied to the Clipboard"
            NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon.Visible = True
            NotifyIcon.ShowBalloonTip(10000)
            Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' Both the button and the Actions menu item use this handler, which toggles on
    ''' boxShowResults.Visible. When the panel is hidden, it reloads the report from LoggingFileName
    ''' and shows it; otherwise it hides the panel and returns to the system tab.
    ''' </summary>
    Private Sub BtnDisplayResults_Click(sender As Object, e As EventArgs) Handles btnDisplayResults.Click, mnuActionsDisplayResults.Click
        ' A runtime error, such as a report file that is gone, is reported and the panel is left
        ' as it was.
        On Error GoTo DisplayResultsError

        If boxShowResults.Visible = False Then
            ' The load comes before any control changes, so a failed load jumps to the error label
            ' with the captions and tab untouched. The file is read again on every show, so
            ' changes written to it since the last show appear.
            rtbShowResults.LoadFile(LoggingFileName, RichTextBoxStreamType.PlainText)
            boxShowResults.Visible = True
            rtbShowResults.Visible = True
            ' The & marks R as the Alt-key mnemonic in both captions, so Alt+R toggles the panel
            ' either way.
            btnDisplayResults.Text = "Hide &Results"
            grpSearchTools.Enabled = True
            ' The Search menu item is enabled only while the report shows; the hide branch
            ' disables it again.
            mnuSearchReport.Enabled = True
            tabCtlInformation.SelectTab(tabShowAssessmentReport)
            ' The progress bar goes back to 0 whenever a report is shown, here and after opening a
            ' file.
            pgProgress.Value = 0
        Else
            btnDisplayResults.Text = "Display &Results"
            boxShowResults.Visible = False
            tabCtlInformation.SelectTab(tabSystemInformation)
            mnuSearchReport.Enabled = False
            ' Hiding the report makes the status label and the processing picture visible again;
            ' the show branch leaves them as they are.
            lblApplicationStatus.Visible = True
            picProcessing.Visible = True
        End If
        ' Exit Sub keeps the normal path from falling through into the error label below.
        Exit Sub

DisplayResultsError:
        ' Err.Description holds the message of the error that caused the jump, and it is shown on
        ' a second line under the file name.
        MsgBox("Unable to display the assessment report '" & LoggingFileName & "'." & vbNewLine & Err.Description, MsgBoxStyle.Information, "Assessment Report Error:")
    End Sub

    Private Sub Btnfindnext_Click(sender As Object, e As EventArgs) Handles btnfindnext.Click
        ' Starting one past the current selection skips the match already selected, so repeated
        ' clicks walk forward through the report. Mono's Find does not select the match, so
        ' Select does; when there is none Find returns -1, Select fails and is skipped, and the
        ' selection stays where it was.
        On Error Resume Next
        ' For example, a match selected at index 40 gives a start of 41, so the next Find looks
        ' past it. Find returns a character index into the box's text.
        Dim intStartPosition As Integer = rtbShowResults.SelectionStart + 1
        Dim strStringToSearch As String = txtSearchForText.Text

        If chkSearchWholeWords.Checked = True Then
            ' RichTextBoxFinds.WholeWord matches the text only where it stands as a whole word.
            ' With None, the text may match anywhere, without regard to case, because MatchCase is
            ' not set. Either way, the selection length is the length of the search text.
            rtbShowResults.Select(rtbShowResults.Find(strStringToSearch, intStartPosition, RichTextBoxFinds.WholeWord), strStringToSearch.Length)
        Else
            rtbShowResults.Select(rtbShowResults.Find(strStringToSearch, intStartPosition, RichTextBoxFinds.None), strStringToSearch.Length)
        End If
    End Sub

    ''' <summary>
    ''' A single handler serves many help buttons, and the topic number comes from the sender's
    ''' name. A new help button needs a name ending in its number and a place in this Handles list.
    ''' </summary>
    Private Sub BtnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp14.Click, btnHelp42.Click, btnHelp43.Click, btnHelp45.Click, btnHelp44.Click, btnHelp46.Click, btnHelp47.Click, btnHelp22.Click, btnHelp48.Click, btnHelp49.Click, btnHelp21.Click, btnHelp20.Click, btnHelp1.Click, btnHelp15.Click, btnHelp31.Click, btnHelp30.Click, btnHelp32.Click, btnHelp33.Click, btnHelp34.Click, btnHelp38.Click, btnHelp17.Click, btnHelp16.Click, btnHelp18.Click, btnHelp19.Click, btnHelp10.Click, btnHelp23.Click, btnHelp24.Click, btnHelp25.Click, btnHelp26.Click, btnHelp27.Click, btnHelp28.Click, btnHelp29.Click
        ' The sender is cast to Button to read its Name; a sender of another type makes CType
        ' throw.
        Dim strButtonName As String = CType(sender, Button).Name
        ' InStr on the reversed name gives the position of the last "p" counted from the end, and
        ' one less is the number of characters after it. For btnHelp42, the reversed name has "p"
        ' at position 3, so Right takes 2 characters and intHelpItem becomes 42. CInt throws if
        ' those characters are not a number.
        intHelpItem = CInt(Microsoft.VisualBasic.Right(strButtonName, InStr(ReverseString(strButtonName), "p") - 1))
        ' intHelpItem is set before ShowDialog, which blocks until the help form closes.
        frmHelp.ShowDialog()
    End Sub

    ' btnHelp38 is in BtnHelp_Click's list, which opens its topic; this handler would open the
    ' help a second time.
    Private Sub BtnHelp38_Click(sender As Object, e As EventArgs)
        ' This handler sets no intHelpItem, so the help form opens with whatever topic number was
        ' stored last.
        frmHelp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lets the user pick an earlier report file from the logging folder and shows it in the report
    ''' panel. Both the button and the Actions menu item use this handler.
    ''' </summary>
    Private Sub BtnOpenPreviousResultsFile_Click(sender As Object, e As EventArgs) Handles btnOpenPreviousResultsFile.Click, mnuActionsOpenResultsFile.Click
        ' The text before the | is the filter name the dialog shows, and the part after it is the
        ' file pattern; both include strCompanyBranding.
        OpenFileDialog.Filter = strCompanyBranding & " WEA Result Files|[" & strCompanyBranding & "_WEA]*.txt"
        OpenFileDialog.InitialDirectory = LoggingPathInUse

        ' AndAlso checks the file name only after OK. A cancelled dialog leaves LoggingFileName
        ' and the panel untouched.
        If OpenFileDialog.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog.FileName <> "" Then
            ' FileOpen means that the file to process has been retrieved correctly
            LoggingFileName = OpenFileDialog.FileName
            ' The selection is emptied first. Mono's LoadFile empties the box and, when that hides
            ' the scroll bar, draws it at once with the old selection still standing; a selection
            ' on the first line, as Top Of Log leaves it, then reaches past the emptied line and
            ' the drawing throws, which ends the program. LoadFile replaces the selection anyway, so
            ' nothing else changes.
            rtbShowResults.DeselectAll()
            ' LoggingFileName now names this file, so later Display Results clicks reload it.
            rtbShowResults.LoadFile(OpenFileDialog.FileName, RichTextBoxStreamType.PlainText)

            ' Each NUL character in the loaded text becomes a space, so the text keeps its length.
            ' The Text assignment replaces the whole content of the box.
            rtbShowResults.Text = rtbShowResults.Text.Replace(Microsoft.VisualBasic.Chr(0), " "c)

            boxShowResults.Visible = True
            rtbShowResults.Visible = True
            btnDisplayResults.Text = "Hide &Results"
            ' Unlike the toggle, this path also enables btnDisplayResults, since a report file is
            ' now loaded and the button can hide and reload it.
            btnDisplayResults.Enabled = True
            grpSearchTools.Enabled = True
            tabCtlInformation.SelectTab(tabShowAssessmentReport)
            mnuSearchReport.Enabled = True
            pgProgress.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the audio tab in three steps: clear, gather, and then, when blnDoTabs is True and
    ''' items were found, copy them into dtaAudioDevices and lay out its columns.
    ''' </summary>
    Private Sub BtnPopulateAudioDevices_Click(sender As Object, e As EventArgs) Handles btnPopulateAudioDevices.Click
        ' The clear handler is called directly with Nothing for both arguments, so it must not
        ' read sender or e. The same holds for every populate handler below.
        BtnClearInfoAudioDevices_Click(Nothing, Nothing)

        ' lstAudioDevices is read below once this call returns, so the grid shows what the call
        ' left in it.
        Call GetAudioDevicesToLog(False)

        ' Fill in the data grid
        If blnDoTabs = True Then
            ' With no items, the grid step is skipped, so none of the column lookups below run
            ' against a grid that may lack these columns.
            If lstAudioDevices.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstAudioDevices, dtaAudioDevices)
                ' With AutoGenerateColumns False, a later DataSource assignment keeps the existing
                ' columns and their order instead of building new ones.
                dtaAudioDevices.AutoGenerateColumns = False
                ' Columns are looked up by header name, which must match exactly. A name missing
                ' from the grid returns Nothing, and setting its property then throws. Assigning
                ' DisplayIndex 0, 1, 2 and so on in ascending order puts each column where stated,
                ' because each move shifts only the columns after its new place.
                dtaAudioDevices.Columns("Item #").DisplayIndex = 0
                dtaAudioDevices.Columns("Name").DisplayIndex = 1
                dtaAudioDevices.Columns("Product Name").DisplayIndex = 2
                dtaAudioDevices.Columns("Description").DisplayIndex = 3
                dtaAudioDevices.Columns("Manufacturer").DisplayIndex = 4
                dtaAudioDevices.Columns("DeviceID").DisplayIndex = 5
                dtaAudioDevices.Columns("System Creation Class Name").DisplayIndex = 6
                dtaAudioDevices.Columns("Creation Class Name").DisplayIndex = 7
                dtaAudioDevices.Columns("Power Management Supported").DisplayIndex = 8
                dtaAudioDevices.Columns("Status").DisplayIndex = 9
                dtaAudioDevices.Columns("Status Info").DisplayIndex = 10
                dtaAudioDevices.Columns("System Name").DisplayIndex = 11
                dtaAudioDevices.Columns("PNP DeviceID").DisplayIndex = 12
                ' Visible False hides a column without removing it or its data, and the column
                ' keeps its display index, here 12.
                dtaAudioDevices.Columns("PNP DeviceID").Visible = False
                dtaAudioDevices.Columns("Config Manager Error Code").DisplayIndex = 13
                dtaAudioDevices.Columns("Config Manager Error Code").Visible = False
                dtaAudioDevices.Columns("Config Manager User Config").DisplayIndex = 14
                dtaAudioDevices.Columns("Config Manager User Config").Visible = False
                dtaAudioDevices.Columns("Caption").DisplayIndex = 15
                dtaAudioDevices.Columns("Caption").Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The BIOS tab has no grid step here; only the clear and gather calls run.
    ''' </summary>
    Private Sub btnPopulateBIOSInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateBIOSInformation.Click
        Call btnClearInfoBiosInformation_Click(Nothing, Nothing)
        Call GetBIOSInformationToLog(False)
    End Sub

    Private Sub BtnPopulateCDDVDInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateCDDVDInformation.Click
        Call BtnClearInfoCDDVDInformation_Click(Nothing, Nothing)

        Call GetCDDVDInformationToLog(False)

        ' Fill in the data grid
        If blnDoTabs = True Then
            If lstCDDVDInformation.Items.Count <> 0 Then
                ' No column layout follows, so dtaCDDVDInformation keeps the column order the copy
                ' gives it.
                Call CopyInformationIntoDataGrid(lstCDDVDInformation, dtaCDDVDInformation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same clear, gather and copy steps as the audio tab, with 43 columns placed at 0 to
    ''' 42 and none hidden.
    ''' </summary>
    Private Sub btnPopulateCPUInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateCPUInformation.Click
        Call btnClearInfoCPUInformation_Click(Nothing, Nothing)
        Call GetCPUInformationToLog(False)

        If blnDoTabs = True Then
            If lstCPUInformation.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstCPUInformation, dtaCPUInformation)
                dtaCPUInformation.AutoGenerateColumns = False
                dtaCPUInformation.Columns("Item #").DisplayIndex = 0

                dtaCPUInformation.Columns("Name").DisplayIndex = 1
                dtaCPUInformation.Columns("Description").DisplayIndex = 2
                dtaCPUInformation.Columns("Manufacturer").DisplayIndex = 3
                dtaCPUInformation.Columns("Max Clock Speed").DisplayIndex = 4
                dtaCPUInformation.Columns("Current Clock Speed").DisplayIndex = 5
                dtaCPUInformation.Columns("Ext Clock").DisplayIndex = 6
                dtaCPUInformation.Columns("Number Of Cores").DisplayIndex = 7
                ' Header names such as "Number Of Enabled Core" must match the grid's text
                ' exactly, including singular and plural.
                dtaCPUInformation.Columns("Number Of Enabled Core").DisplayIndex = 8
                dtaCPUInformation.Columns("Number Of Logical Processors").DisplayIndex = 9
                dtaCPUInformation.Columns("Thread Count").DisplayIndex = 10
                dtaCPUInformation.Columns("L2 Cache Size").DisplayIndex = 11
                dtaCPUInformation.Columns("L3 Cache Size").DisplayIndex = 12
                dtaCPUInformation.Columns("L3 Cache Speed").DisplayIndex = 13
                dtaCPUInformation.Columns("Family").DisplayIndex = 14
                dtaCPUInformation.Columns("Processor Type").DisplayIndex = 15
                dtaCPUInformation.Columns("Address Width").DisplayIndex = 16
                dtaCPUInformation.Columns("Architecture").DisplayIndex = 17
                dtaCPUInformation.Columns("Asset Tag").DisplayIndex = 18
                dtaCPUInformation.Columns("Availability").DisplayIndex = 19
                dtaCPUInformation.Columns("Caption").DisplayIndex = 20
                dtaCPUInformation.Columns("Characteristics").DisplayIndex = 21
                dtaCPUInformation.Columns("Cpu Status").DisplayIndex = 22
                dtaCPUInformation.Columns("Creation Class Name").DisplayIndex = 23
                dtaCPUInformation.Columns("Current Voltage").DisplayIndex = 24
                dtaCPUInformation.Columns("Data Width").DisplayIndex = 25
                dtaCPUInformation.Columns("DeviceID").DisplayIndex = 26
                dtaCPUInformation.Columns("Level").DisplayIndex = 27
                dtaCPUInformation.Columns("Load Percentage").DisplayIndex = 28
                dtaCPUInformation.Columns("Part Number").DisplayIndex = 29
                dtaCPUInformation.Columns("Power Management Supported").DisplayIndex = 30
                dtaCPUInformation.Columns("Processor Id").DisplayIndex = 31
                dtaCPUInformation.Columns("Role").DisplayIndex = 32
                dtaCPUInformation.Columns("Second Level Address Translation Extensions").DisplayIndex = 33
                dtaCPUInformation.Columns("Serial Number").DisplayIndex = 34
                dtaCPUInformation.Columns("Socket Designation").DisplayIndex = 35
                dtaCPUInformation.Columns("Status Info").DisplayIndex = 36
                dtaCPUInformation.Columns("Status").DisplayIndex = 37
                dtaCPUInformation.Columns("System Creation Class Name").DisplayIndex = 38
                dtaCPUInformation.Columns("System Name").DisplayIndex = 39
                dtaCPUInformation.Columns("Upgrade Method").DisplayIndex = 40
                dtaCPUInformation.Columns("Virtualization Firmware Enabled").DisplayIndex = 41
                dtaCPUInformation.Columns("VM Monitor Mode Extensions").DisplayIndex = 42
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Microsoft and OEM driver handlers lay out the same 20 columns: 0 to 10 are shown, and 11
    ''' to 19, from Signer through PDO, are hidden.
    ''' </summary>
    Private Sub BtnPopulateDriversMicrosoft_Click(sender As Object, e As EventArgs) Handles btnPopulateDriversMicrosoft.Click
        Call BtnClearInfoDriversMicrosoft_Click(Nothing, Nothing)

        Call GetDriversToLogMicrosoft(False)

        ' Fill in the data grid
        If blnDoTabs = True Then
            If lstDriversMicrosoft.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstDriversMicrosoft, dtaDriversMicrosoft)
                dtaDriversMicrosoft.AutoGenerateColumns = False
                dtaDriversMicrosoft.Columns("Item #").DisplayIndex = 0
                dtaDriversMicrosoft.Columns("Device Name").DisplayIndex = 1
                dtaDriversMicrosoft.Columns("Driver Version").DisplayIndex = 2
                dtaDriversMicrosoft.Columns("Driver Date").DisplayIndex = 3
                dtaDriversMicrosoft.Columns("Inf Name").DisplayIndex = 4
                dtaDriversMicrosoft.Columns("Is Signed").DisplayIndex = 5
                dtaDriversMicrosoft.Columns("Manufacturer").DisplayIndex = 6
                dtaDriversMicrosoft.Columns("Device Class").DisplayIndex = 7
                dtaDriversMicrosoft.Columns("Friendly Name").DisplayIndex = 8
                dtaDriversMicrosoft.Columns("DeviceID").DisplayIndex = 9
                dtaDriversMicrosoft.Columns("Hard WareID").DisplayIndex = 10
                dtaDriversMicrosoft.Columns("Signer").DisplayIndex = 11
                dtaDriversMicrosoft.Columns("Signer").Visible = False
                dtaDriversMicrosoft.Columns("Class Guid").DisplayIndex = 12
                dtaDriversMicrosoft.Columns("Class Guid").Visible = False
                dtaDriversMicrosoft.Columns("CompatID").DisplayIndex = 13
                dtaDriversMicrosoft.Columns("CompatID").Visible = False
                dtaDriversMicrosoft.Columns("Description").DisplayIndex = 14
                dtaDriversMicrosoft.Columns("Description").Visible = False
                dtaDriversMicrosoft.Columns("Dev Loader").DisplayIndex = 15
                dtaDriversMicrosoft.Columns("Dev Loader").Visible = False
                dtaDriversMicrosoft.Columns("Driver Name").DisplayIndex = 16
                dtaDriversMicrosoft.Columns("Driver Name").Visible = False
                dtaDriversMicrosoft.Columns("Driver Provider Name").DisplayIndex = 17
                dtaDriversMicrosoft.Columns("Driver Provider Name").Visible = False
                dtaDriversMicrosoft.Columns("Location").DisplayIndex = 18
                dtaDriversMicrosoft.Columns("Location").Visible = False
                dtaDriversMicrosoft.Columns("PDO").DisplayIndex = 19
                dtaDriversMicrosoft.Columns("PDO").Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same column layout as the Microsoft driver tab, applied to lstDriversOEM and
    ''' dtaDriversOEM. A change to one column list should be checked against the other.
    ''' </summary>
    Private Sub BtnPopulateDriversOEM_Click(sender As Object, e As EventArgs) Handles btnPopulateDriversOEM.Click
        Call BtnClearInfoDriversOEM_Click(Nothing, Nothing)

        Call GetDriversOEMToLog(False)

        ' Fill in the data grid
        If blnDoTabs = True Then
            If lstDriversOEM.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstDriversOEM, dtaDriversOEM)
                dtaDriversOEM.AutoGenerateColumns = False
                dtaDriversOEM.Columns("Item #").DisplayIndex = 0
                dtaDriversOEM.Columns("Device Name").DisplayIndex = 1
                dtaDriversOEM.Columns("Driver Version").DisplayIndex = 2
                dtaDriversOEM.Columns("Driver Date").DisplayIndex = 3
                dtaDriversOEM.Columns("Inf Name").DisplayIndex = 4
                dtaDriversOEM.Columns("Is Signed").DisplayIndex = 5
                dtaDriversOEM.Columns("Manufacturer").DisplayIndex = 6
                dtaDriversOEM.Columns("Device Class").DisplayIndex = 7
                dtaDriversOEM.Columns("Friendly Name").DisplayIndex = 8
                dtaDriversOEM.Columns("DeviceID").DisplayIndex = 9
                dtaDriversOEM.Columns("Hard WareID").DisplayIndex = 10
                dtaDriversOEM.Columns("Signer").DisplayIndex = 11
                dtaDriversOEM.Columns("Signer").Visible = False
                dtaDriversOEM.Columns("Class Guid").DisplayIndex = 12
                dtaDriversOEM.Columns("Class Guid").Visible = False
                dtaDriversOEM.Columns("CompatID").DisplayIndex = 13
                dtaDriversOEM.Columns("CompatID").Visible = False
                dtaDriversOEM.Columns("Description").DisplayIndex = 14
                dtaDriversOEM.Columns("Description").Visible = False
                dtaDriversOEM.Columns("Dev Loader").DisplayIndex = 15
                dtaDriversOEM.Columns("Dev Loader").Visible = False
                dtaDriversOEM.Columns("Driver Name").DisplayIndex = 16
                dtaDriversOEM.Columns("Driver Name").Visible = False
                dtaDriversOEM.Columns("Driver Provider Name").DisplayIndex = 17
                dtaDriversOEM.Columns("Driver Provider Name").Visible = False
                dtaDriversOEM.Columns("Location").DisplayIndex = 18
                dtaDriversOEM.Columns("Location").Visible = False
                dtaDriversOEM.Columns("PDO").DisplayIndex = 19
                dtaDriversOEM.Columns("PDO").Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The indexes here are set out of ascending order, so each assignment may shift columns placed
    ''' earlier. Read by value, 0 to 7 name Item #, Name, Description, Variable Value, System
    ''' Variable, User Name, Status and then the hidden Caption.
    ''' </summary>
    Private Sub BtnPopulateEnvironmentalVariablesSystem_Click(sender As Object, e As EventArgs) Handles btnPopulateEnvironmentalVariablesSystem.Click
        Call BtnClearInfoEnvironmentalVariablesSystem_Click(Nothing, Nothing)

        Call GetEnvironmentVariablesInformationSystem(False)

        ' Fill in the data grid
        If blnDoTabs = True Then
            If lstEnvironmentalVariablesSystem.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstEnvironmentalVariablesSystem, dtaEnvironmentalVariablesSystem)
                dtaEnvironmentalVariablesSystem.AutoGenerateColumns = False
                dtaEnvironmentalVariablesSystem.Columns("Item #").DisplayIndex = 0
                dtaEnvironmentalVariablesSystem.Columns("Caption").DisplayIndex = 7
                dtaEnvironmentalVariablesSystem.Columns("Caption").Visible = False
                dtaEnvironmentalVariablesSystem.Columns("Description").DisplayIndex = 2
                dtaEnvironmentalVariablesSystem.Columns("Name").DisplayIndex = 1
                dtaEnvironmentalVariablesSystem.Columns("Status").DisplayIndex = 6
                dtaEnvironmentalVariablesSystem.Columns("System Variable").DisplayIndex = 4
                dtaEnvironmentalVariablesSystem.Columns("User Name").DisplayIndex = 5
                dtaEnvironmentalVariablesSystem.Columns("Variable Value").DisplayIndex = 3
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same steps and column layout as the system variables handler, applied to the user
    ''' list view and grid.
    ''' </summary>
    Private Sub BtnPopulateEnvironmentalVariablesUser_Click(sender As Object, e As EventArgs) Handles btnPopulateEnvironmentalVariablesUser.Click
        Call BtnClearInfoEnvironmentalVariablesUser_Click(Nothing, Nothing)

        Call GetEnvironmentVariablesInformationUser(False)

        ' Fill in the data grid
        If blnDoTabs = True Then
            If lstEnvironmentalVariablesUser.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstEnvironmentalVariablesUser, dtaEnvironmentalVariablesUser)
                dtaEnvironmentalVariablesUser.AutoGenerateColumns = False
                dtaEnvironmentalVariablesUser.Columns("Item #").DisplayIndex = 0
                dtaEnvironmentalVariablesUser.Columns("Caption").DisplayIndex = 7
                dtaEnvironmentalVariablesUser.Columns("Caption").Visible = False
                dtaEnvironmentalVariablesUser.Columns("Description").DisplayIndex = 2
                dtaEnvironmentalVariablesUser.Columns("Name").DisplayIndex = 1
                dtaEnvironmentalVariablesUser.Columns("Status").DisplayIndex = 6
                dtaEnvironmentalVariablesUser.Columns("System Variable").DisplayIndex = 4
                dtaEnvironmentalVariablesUser.Columns("User Name").DisplayIndex = 5
                dtaEnvironmentalVariablesUser.Columns("Variable Value").DisplayIndex = 3
            End If
        End If
    End Sub

    ''' <summary>
    ''' Event log columns 0 to 12 are shown. Data, Time Written, Insertion Strings and Computer Name
    ''' are placed at 13 to 16 and hidden.
    ''' </summary>
    Private Sub BtnPopulateEventErrorLogs_Click(sender As Object, e As EventArgs) Handles btnPopulateEventErrorLogs.Click
        Call BtnClearInfoEventErrorLogs_Click(Nothing, Nothing)
        Call GetEventErrorInformationToLog(False)

        If blnDoTabs = True Then
            If lstEventErrorLogs.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstEventErrorLogs, dtaEventErrorLogs)
                dtaEventErrorLogs.AutoGenerateColumns = False
                dtaEventErrorLogs.Columns("Item #").DisplayIndex = 0
                dtaEventErrorLogs.Columns("Message").DisplayIndex = 1
                dtaEventErrorLogs.Columns("Source Name").DisplayIndex = 2
                dtaEventErrorLogs.Columns("Category String").DisplayIndex = 3
                dtaEventErrorLogs.Columns("Category").DisplayIndex = 4
                dtaEventErrorLogs.Columns("Type").DisplayIndex = 5
                dtaEventErrorLogs.Columns("Event Type").DisplayIndex = 6
                dtaEventErrorLogs.Columns("Logfile").DisplayIndex = 7
                dtaEventErrorLogs.Columns("Record Number").DisplayIndex = 8
                dtaEventErrorLogs.Columns("Event Identifier").DisplayIndex = 9
                dtaEventErrorLogs.Columns("Event Code").DisplayIndex = 10
                dtaEventErrorLogs.Columns("Time Generated").DisplayIndex = 11
                dtaEventErrorLogs.Columns("User").DisplayIndex = 12
                dtaEventErrorLogs.Columns("Data").DisplayIndex = 13
                dtaEventErrorLogs.Columns("Data").Visible = False
                dtaEventErrorLogs.Columns("Time Written").DisplayIndex = 14
                dtaEventErrorLogs.Columns("Time Written").Visible = False
                dtaEventErrorLogs.Columns("Insertion Strings").DisplayIndex = 15
                dtaEventErrorLogs.Columns("Insertion Strings").Visible = False
                dtaEventErrorLogs.Columns("Computer Name").DisplayIndex = 16
                dtaEventErrorLogs.Columns("Computer Name").Visible = False
            End If
        End If

    End Sub

    Private Sub btnPopulateFileAssociations_Click(sender As Object, e As EventArgs) Handles btnPopulateFileAssociations.Click
        Call btnClearInfoFileAssociations_Click(Nothing, Nothing)
        Call GetFileAssociationsToLog(False)

        If blnDoTabs = True Then
            If lstFileAssociations.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstFileAssociations, dtaFileAssociations)
                dtaFileAssociations.AutoGenerateColumns = False
                dtaFileAssociations.Columns("Item #").DisplayIndex = 0
                dtaFileAssociations.Columns("Class Name").DisplayIndex = 1
                dtaFileAssociations.Columns("Description").DisplayIndex = 2
                dtaFileAssociations.Columns("Content Type").DisplayIndex = 3
                dtaFileAssociations.Columns("Perceived Type").DisplayIndex = 4
                dtaFileAssociations.Columns("Class Default Value").DisplayIndex = 5
                ' These command header names have two spaces before the number, and the lookups
                ' must keep them. Seven command columns are laid out, numbered (1) to (7).
                dtaFileAssociations.Columns("Actions / Command  (1)").DisplayIndex = 6
                dtaFileAssociations.Columns("Actions / Command  (2)").DisplayIndex = 7
                dtaFileAssociations.Columns("Actions / Command  (3)").DisplayIndex = 8
                dtaFileAssociations.Columns("Actions / Command  (4)").DisplayIndex = 9
                dtaFileAssociations.Columns("Actions / Command  (5)").DisplayIndex = 10
                dtaFileAssociations.Columns("Actions / Command  (6)").DisplayIndex = 11
                dtaFileAssociations.Columns("Actions / Command  (7)").DisplayIndex = 12
            End If
        End If
    End Sub

    ''' <summary>
    ''' Installed applications take two calls in order: GetInstalledAppsToLog, then
    ''' OutPutInstalledAppsToLogs(False). The status label names each step and is emptied once both
    ''' return.
    ''' </summary>
    Private Sub BtnPopulateInstalledApplications_Click(sender As Object, e As EventArgs) Handles btnPopulateInstalledApplications.Click
        Call BtnClearInfoInstalledApplications_Click(Nothing, Nothing)

        lblInstalledApplicationsStatus.Text = "Retrieving..."
        Call GetInstalledAppsToLog()
        lblInstalledApplicationsStatus.Text = "Populating..."
        Call OutPutInstalledAppsToLogs(False)
        lblInstalledApplicationsStatus.Text = ""

        ' Fill in the data grid
        If blnDoTabs = True Then
            If lstInstalledApplications.Items.Count <> 0 Then
                Call CopyInformationIntoDataGrid(lstInstalledApplications, dtaInstalledApplications)
                dtaInstalledApplications.AutoGenerateColumns = False
                ' The indexes here are also set out of order. Read by value, they name Item #,
                ' Display Name, Publisher, Installed Version, Installed Date, Uninstall String,
                ' Original Registry Key and Registry Key Name.
                dtaInstalledApplications.Columns("Item #").DisplayIndex = 0
                dtaInstalledApplications.Columns("Display Name").DisplayIndex = 1
                dtaInstalledApplications.Columns("Installed Date").DisplayIndex = 4
                dtaInstalledApplications.Columns("Installed Version").DisplayIndex = 3
                dtaInstalledApplications.Columns("Original Registry Key").DisplayIndex = 6
                dtaInstalledApplications.Columns("Publisher").DisplayIndex = 2
                dtaInstalledApplications.Columns("Registry Key Name").DisplayIndex = 7
                dtaInstalledApplications.Columns("Uninstall String").DisplayIndex = 5
            End If
        End If
    End Sub

End Class
