' Gathers disk information through WMI and shows it on the Windows_Environment_Assessment_Standard
' form in three list views and one HTML panel, optionally writing the same data to the log through
' modCommonCode. Each data routine follows the same sequence: clear its cancel flag, disable its
' populate button and enable its cancel button, query WMI, and add grouped rows. While adding rows
' it calls DoEvents so the form repaints and the cancel flag can change between items; at the end
' it restores the buttons and clears the flag again. ListItemColor is shared by the two routines
' that build rows themselves and gives them alternating row colours. All three data routines use
' On Error with Resume Next, so a failing statement is skipped and execution carries on.
Imports System.IO
Imports System.Linq
Imports System.Management
Imports Microsoft.Win32
''' <summary>
''' The module holds no state of its own; the cancel flags it polls and clears live in
''' modCommonCode, and all controls it fills belong to the Windows_Environment_Assessment_Standard
''' form.
''' </summary>
Module modStorageReletedInformation
    ''' <summary>
    ''' Fills lstStorageInformation with Win32_DiskDrive data through
    ''' modCommonCode.ManagementInfoToListView. When ToLog is True it then reads the rows back out
    ''' of the list to build the log text, so the log mirrors what the list shows.
    ''' </summary>
    Public Sub GetStorageInformationToLog(ToLog As Boolean)
        On Error GoTo GetStorageInformationToLog_Error

        ' Cleared before the fill so a cancel left over from an earlier run does not stop this one
        ' at once.
        modCommonCode.blnStorageInformationCancelFlag = False
        With Windows_Environment_Assessment_Standard
            ' Buttons are swapped for the duration so only cancel can be pressed while the fill
            ' runs; they are swapped back near the end.
            .btnCancelStorageInformation.Enabled = True
            .btnPopulateStorageInformation.Enabled = False
            .lblStorageInformationCount.Text = "0"
            .lblStorageInformationStatus.Text = "Populating..."
            ' The 200 and 2000 arguments are the same numbers the two routines below use as Name
            ' and Value column widths; the cancel flag and the count label are handed to the
            ' helper along with the target list.
            modCommonCode.ManagementInfoToListView("Win32_DiskDrive", .lstStorageInformation, True, 200, 2000, modCommonCode.blnStorageInformationCancelFlag, .lblStorageInformationCount)
            modCommonCode.ResizeListViewColumns(.lstStorageInformation, System.Windows.Forms.ColumnHeaderAutoResizeStyle.HeaderSize)
            ' The count shown is the number of groups in the list, not the number of rows; the
            ' Integer is converted implicitly to the label's text.
            .lblStorageInformationCount.Text = .lstStorageInformation.Groups.Count
            ' Logging reads from the filled list rather than querying WMI again, so it can only
            ' run after the fill above has returned.
            If ToLog = True Then
                Dim logItems As System.String
                logItems = ""
                Dim itemKey As System.String
                itemKey = ""
                ' Walks the rows in list order and writes a new dashed header each time the group
                ' changes, so the log splits cleanly only when each group's rows are contiguous:
                ' rows in groups A, A, B give two headers, while A, B, A would give three.
                For i = 0 To .lstStorageInformation.Items.Count - 1
                    ' Group.ToString returns the group's header text, which serves both as the
                    ' comparison key and as the header written to the log.
                    If itemKey <> .lstStorageInformation.Items(i).Group.ToString Then
                        itemKey = .lstStorageInformation.Items(i).Group.ToString
                        logItems += vbCrLf & "-----" & itemKey & "-----" & vbCrLf
                    End If
                    ' Each row becomes 'Name: Value' using the first sub-item, so every row is
                    ' expected to carry a value column.
                    logItems += .lstStorageInformation.Items(i).Text & ": " & .lstStorageInformation.Items(i).SubItems(1).Text & vbCrLf
                    ' DoEvents inside the loop keeps the form responsive while a long list is
                    ' turned into text.
                    System.Windows.Forms.Application.DoEvents()
                Next
                ' The section frame is written in a fixed order: blank line, header, divider, the
                ' whole body in one WriteToLog call, then blank line, closing header and blank
                ' line. The other two routines write the same frame around their own entries.
                modCommonCode.WriteLogBlankLine()
                modCommonCode.WriteLogSectionHeader("Storage Information")
                modCommonCode.WriteLogDivider()
                modCommonCode.WriteToLog(logItems, "")
                modCommonCode.WriteLogBlankLine()
                modCommonCode.WriteLogSectionHeader("End of Storage Information")
                modCommonCode.WriteLogBlankLine()

            End If
            ' Status is cleared and the buttons restored whether or not anything was logged.
            .lblStorageInformationStatus.Text = ""
            .btnCancelStorageInformation.Enabled = False
            .btnPopulateStorageInformation.Enabled = True
        End With
        ' Reset again on the way out so a cancel pressed during this run does not carry into the
        ' next one.
        modCommonCode.blnStorageInformationCancelFlag = False

' Normal completion leaves here so control does not fall into the error handler below.
GetStorageInformationToLog_Exit:
        Exit Sub

GetStorageInformationToLog_Error:
        ' Resume Next continues at the statement after the one that failed, so any error is
        ' skipped rather than ending the routine, and the following steps, including restoring the
        ' buttons, still run.
        Resume Next
    End Sub

    ''' <summary>
    ''' Builds one group per disk partition. It walks WMI associations from each Win32_DiskDrive to
    ''' its partitions and from each partition to its logical disk. Each group shows ten Name/Value
    ''' rows, and the same fields are optionally logged.
    ''' </summary>
    Public Sub GetStorageLogicalToPhysicalMappingInformationToLog(ToLog As Boolean)
        On Error GoTo GetStorageLogicalToPhysicalMappingInformationToLog_Error

        ' Counts partitions across all disks, not disks; it numbers the groups and log entries, so
        ' the third partition found overall is labelled 3 even if it is the first one on the
        ' second disk.
        Dim itemCount As Integer = 0

        Dim ColumnSize0 As Integer
        Dim ColumnSize1 As Integer
        Dim DiskSearch As System.Management.ManagementObjectSearcher
        Dim PartitionSearch As System.Management.ManagementObjectSearcher
        Dim LogicalSearch As System.Management.ManagementObjectSearcher
        Dim Diskqueryitem As ManagementObject
        Dim Partitionqueryitem As ManagementObject
        Dim Logicalqueryitem As ManagementObject

        Dim strDiskDrive As String
        Dim strDiskDriveSize As String
        Dim strDiskDeviceID As String
        Dim strPartitionName As String
        Dim strPartitionSize As String
        Dim strLogicalDisk As String
        Dim strLogicalDiskSize As String
        Dim strBootable As String = ""
        Dim strBootPartition As String = ""
        Dim strPrimaryPartition As String = ""
        Dim strType As String = ""
        ' Selects the log layout used inside the partition loop; it is set to 1 here.
        Dim intWriteLogOpition As Integer = 1
        ' Local reference to the same form control, used where the loop adds groups and rows.
        Dim lstStorageLogicalToPhysicalMapping As System.Windows.Forms.ListView = Windows_Environment_Assessment_Standard.lstStorageLogicalToPhysicalMapping

        modCommonCode.blnStorageLogicalToPhysicalMappingCancelFlag = False
        With Windows_Environment_Assessment_Standard
            With .lstStorageLogicalToPhysicalMapping
                ' Items, groups and columns are all cleared so a repeated run starts from an empty
                ' list with exactly two columns.
                .Items.Clear()
                .Groups.Clear()
                .Columns.Clear()
                ColumnSize0 = 200
                ColumnSize1 = 2000

                .Columns.Add("Name", ColumnSize0)
                .Columns.Add("Value", ColumnSize1)
                ' The list is hidden and its layout suspended while rows are added, and only made
                ' visible again after the loops finish, so it is not repainted for every row.
                .Visible = False
                .SuspendLayout()
            End With
            .btnCancelStorageLogicalToPhysicalMapping.Enabled = True
            .btnPopulateStorageLogicalToPhysicalMapping.Enabled = False
            .lstStorageLogicalToPhysicalMapping.Visible = False
            .lstStorageLogicalToPhysicalMapping.SuspendLayout()
            .lblStorageLogicalToPhysicalMappingCount.Text = "0"
            .lblStorageLogicalToPhysicalMappingStatus.Text = "Populating..."
        End With

        ' Lets the form repaint the 'Populating...' status and the swapped buttons before the
        ' first WMI query blocks the thread.
        System.Windows.Forms.Application.DoEvents()

        If ToLog = True Then
            modCommonCode.WriteLogBlankLine()
            modCommonCode.WriteLogSectionHeader("Storage Logical To Physical Mapping Information")
            modCommonCode.WriteLogDivider()
        End If
        ' Every physical disk is enumerated. The cancel flag is checked once per disk, so after a
        ' cancel the current disk's partitions still finish before the loop stops.
        DiskSearch = New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")

        For Each Diskqueryitem In DiskSearch.Get
            If modCommonCode.blnStorageLogicalToPhysicalMappingCancelFlag = True Then Exit For
            strDiskDrive = Diskqueryitem("Caption").ToString
            ' FormatNumber with 0 decimals gives a whole byte count with digit grouping, for
            ' example 256060514304 shows as 256,060,514,304 under a culture that groups with
            ' commas.
            strDiskDriveSize = FormatNumber(Diskqueryitem("Size"), 0)
            ' Backslashes in the device ID are doubled because WQL string literals treat a
            ' backslash as an escape, and the ID is placed inside quotes in the ASSOCIATORS OF
            ' query below.
            strDiskDeviceID = Replace(Diskqueryitem("DeviceID").ToString, "\", "\\")
            ' Asks WMI for the partitions linked to this disk through the
            ' Win32_DiskDriveToDiskPartition association class.
            PartitionSearch = New System.Management.ManagementObjectSearcher("ASSOCIATORS OF {Win32_DiskDrive.DeviceID=""" + strDiskDeviceID + """} " + "WHERE AssocClass = Win32_DiskDriveToDiskPartition")

            ' Partition fields are reset for each disk. A disk that has no partitions produces no
            ' group at all, since groups are only added inside the partition loop.
            strPartitionName = ""
            strPartitionSize = ""
            strBootable = ""
            strBootPartition = ""
            strPrimaryPartition = ""
            strType = ""

            For Each Partitionqueryitem In PartitionSearch.Get
                strPartitionName = Partitionqueryitem("DeviceID").ToString
                strPartitionSize = FormatNumber(Partitionqueryitem("Size"), 0)
                ' Bootable, BootPartition and PrimaryPartition are Boolean properties, so ToString
                ' yields the text True or False.
                strBootable = Partitionqueryitem("Bootable").ToString
                strBootPartition = Partitionqueryitem("BootPartition").ToString
                strPrimaryPartition = Partitionqueryitem("PrimaryPartition").ToString
                strType = Partitionqueryitem("Type").ToString

                ' Second association hop, from this partition to the logical disk placed on it
                ' through Win32_LogicalDiskToPartition; the partition DeviceID is inserted as it
                ' stands.
                LogicalSearch = New System.Management.ManagementObjectSearcher("ASSOCIATORS OF " + "{Win32_DiskPartition.DeviceID=""" + Partitionqueryitem("DeviceID").ToString + """} " + "WHERE AssocClass = " + "Win32_LogicalDiskToPartition")
                ' Cleared per partition so a partition with no logical disk shows empty
                ' logical-disk fields rather than those of the previous partition.
                strLogicalDisk = ""
                strLogicalDiskSize = ""

                ' If several logical disks come back, each pass overwrites the strings, so only
                ' the last one is kept for this partition.
                For Each Logicalqueryitem In LogicalSearch.Get
                    strLogicalDisk = Logicalqueryitem("DeviceID").ToString
                    strLogicalDiskSize = FormatNumber(Logicalqueryitem("Size"), 0)
                Next

                ' Incremented once per partition, before logging and before the group is added, so
                ' numbering starts at 1.
                itemCount = itemCount + 1

                If ToLog = True Then
                    ' With option 1, each field goes to the log as its own line, in the same order
                    ' as the rows added to the list below.
                    If intWriteLogOpition = 1 Then

                        modCommonCode.WriteToLog("Item #: " & itemCount, "")
                        modCommonCode.WriteToLog("Physical Disk: " & strDiskDrive, "")
                        modCommonCode.WriteToLog("Physical Disk Size: " & strDiskDriveSize, "")
                        modCommonCode.WriteToLog("Bootable: " & strBootable, "")
                        modCommonCode.WriteToLog("Boot Partition: " & strBootPartition, "")
                        modCommonCode.WriteToLog("Primary Partition: " & strPrimaryPartition, "")
                        modCommonCode.WriteToLog("Partition Type: " & strType, "")

                        modCommonCode.WriteToLog("Partition Name: " & strPartitionName, "")
                        modCommonCode.WriteToLog("Partition Size: " & strPartitionSize, "")
                        modCommonCode.WriteToLog("Logical Disk: " & strLogicalDisk, "")
                        modCommonCode.WriteToLog("Logical Disk Size: " & strLogicalDiskSize, "")

                    End If

                    If intWriteLogOpition = 2 Then
                        modCommonCode.WriteToLog("Item #: " & itemCount, "")
                        modCommonCode.WriteToLog("Physical Disk: " & strDiskDrive, "")
                        modCommonCode.WriteToLog("Physical Disk Size: " & strDiskDriveSize, "")
                        modCommonCode.WriteToLog("Bootable: " & strBootable, "")
                        modCommonCode.WriteToLog("Boot Partition: " & strBootPartition, "")
                        modCommonCode.WriteToLog("Primary Partition: " & strPrimaryPartition, "")
                        modCommonCode.WriteToLog("Partition Type: " & strType, "")

                        modCommonCode.WriteToLog("Partition Name: " & strPartitionName, "")
                        modCommonCode.WriteToLog("Partition Size: " & strPartitionSize, "")
                        modCommonCode.WriteToLog("Logical Disk: " & strLogicalDisk, "")
                        modCommonCode.WriteToLog("Logical Disk Size: " & strLogicalDiskSize, "")

                    End If
                    ' A divider follows every logged partition entry.
                    modCommonCode.WriteLogDivider()

                End If

                Dim lstGroup As System.Windows.Forms.ListViewGroup
                ' Key and header are the same text, such as '2 - ' followed by the disk caption;
                ' the running number keeps partitions of the same disk in separate groups.
                lstGroup = lstStorageLogicalToPhysicalMapping.Groups.Add((itemCount).ToString & " - " & strDiskDrive, (itemCount).ToString & " - " & strDiskDrive)
                Dim lstItem As System.Windows.Forms.ListViewItem
                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                ' The colour is chosen before the row is added, so ListItemColor sees the row's
                ' future index. With ten rows per group, an even number, every group starts on the
                ' same colour.
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Physical Disk"
                lstItem.SubItems.Add(strDiskDrive)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                ' This row holds the physical disk size formatted above, the same value that is
                ' logged as 'Physical Disk Size'.
                lstItem.Text = "Display Drive Size"
                lstItem.SubItems.Add(strDiskDriveSize)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Bootable"
                lstItem.SubItems.Add(strBootable)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Boot Partition"
                lstItem.SubItems.Add(strBootPartition)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Primary Partition"
                lstItem.SubItems.Add(strPrimaryPartition)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Partition Type"
                lstItem.SubItems.Add(strType)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Partition Name"
                lstItem.SubItems.Add(strPartitionName)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Partition Size"
                lstItem.SubItems.Add(strPartitionSize)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Logical Disk"
                lstItem.SubItems.Add(strLogicalDisk)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                modStorageReletedInformation.ListItemColor(lstItem, lstStorageLogicalToPhysicalMapping)
                lstItem.Text = "Logical Disk Size"
                lstItem.SubItems.Add(strLogicalDiskSize)
                lstStorageLogicalToPhysicalMapping.Items.Add(lstItem)

                With Windows_Environment_Assessment_Standard
                    ' The count label tracks progress partition by partition. The DoEvents right
                    ' after it lets the label repaint and lets pending clicks run before the next
                    ' partition.
                    .lblStorageLogicalToPhysicalMappingCount.Text = itemCount.ToString
                End With

                System.Windows.Forms.Application.DoEvents()

            Next
        Next


        With Windows_Environment_Assessment_Standard
            ' Layout is resumed here and again below, after the list is made visible.
            .lstStorageLogicalToPhysicalMapping.ResumeLayout()
        End With

        ' The final count is the number of groups, which matches itemCount because each partition
        ' gets exactly one group.
        Windows_Environment_Assessment_Standard.lblStorageLogicalToPhysicalMappingCount.Text = lstStorageLogicalToPhysicalMapping.Groups.Count

        System.Windows.Forms.Application.DoEvents()

        If ToLog = True Then
            modCommonCode.WriteLogBlankLine()
            modCommonCode.WriteLogSectionHeader("End Of Storage Logical To Physical Mapping Information")
            modCommonCode.WriteLogBlankLine()
        End If

        lstStorageLogicalToPhysicalMapping.Visible = True
        lstStorageLogicalToPhysicalMapping.ResumeLayout()
        ' Column widths are recalculated only after all rows exist, so they fit the header text
        ' instead of the 200 and 2000 starting widths.
        modCommonCode.ResizeListViewColumns(lstStorageLogicalToPhysicalMapping, System.Windows.Forms.ColumnHeaderAutoResizeStyle.HeaderSize)
        'Resize the master list view columns, but not the groups, to the header size.

        With Windows_Environment_Assessment_Standard
            .lblStorageLogicalToPhysicalMappingStatus.Text = ""

            .btnCancelStorageLogicalToPhysicalMapping.Enabled = False
            .btnPopulateStorageLogicalToPhysicalMapping.Enabled = True
        End With

        ' Clears the cancel flag for the next run.
        modCommonCode.blnStorageLogicalToPhysicalMappingCancelFlag = False

GetStorageLogicalToPhysicalMappingInformationToLog_Exit:
        Exit Sub

GetStorageLogicalToPhysicalMappingInformationToLog_Error:
        ' As in the other routines, Resume Next skips any failing statement. If a WMI property
        ' read or FormatNumber call fails, that assignment is skipped and the variable keeps the
        ' value it already held.
        Resume Next
    End Sub

    ''' <summary>
    ''' Lists logical drives from two WMI queries, local and removable drives from Win32_LogicalDisk
    ''' and mapped network drives from Win32_MappedLogicalDisk. Each drive gets sixteen Name/Value
    ''' rows. The routine also builds an HTML table with a free-space bar per drive for the
    ''' webStoragePhysicalInformation browser control.
    ''' </summary>
    Public Sub GetStoragePhysicalInformationToLog(ToLog As Boolean)
        On Error GoTo GetStoragePhysicalInformationToLog_Error


        Dim itemCount As Integer = 0
        Dim ColumnSize0 As Integer
        Dim ColumnSize1 As Integer
        Dim strDriveType As String = ""
        Dim strName As String = ""
        Dim strCompressed As String = ""
        Dim strDescription As String = ""
        Dim strDeviceID As String = ""
        Dim strSize As String = ""
        ' Sizes are held as Double so the free-to-size division and the percentage are done in
        ' floating point.
        Dim dblSize As Double = 0
        Dim dblFreeSpace As Double = 0
        ' Whole-number free-space percentage from 0 to 100, used in the log, the list and the HTML
        ' bar.
        Dim sinFreeSpacePercent As Single = 0
        Dim strMediaType As String = ""
        Dim strMediaTypeValue As String = ""
        Dim strProviderName As String = ""
        Dim strSupportsDiskQuotas As String = ""
        Dim strSupportsFileBasedCompression As String = ""
        Dim strSystemName As String = ""
        Dim strVolumeDirty As String = ""
        Dim strVolumeName As String = ""
        Dim strVolumeSerialNumber As String = ""
        Dim strFileSystem As String = ""
        ' Selects the log layout; at 1 each drive is logged as a single multi-line entry.
        Dim intWriteLogOpition As Integer = 1
        Dim lstStoragePhysicalInformation As System.Windows.Forms.ListView = Windows_Environment_Assessment_Standard.lstStoragePhysicalInformation
        Dim oDrives As System.Management.ManagementObjectSearcher
        Dim queryitem As ManagementObject
        Dim strQuery As String
        Dim intQueryType As Integer
        ' The HTML is accumulated across both queries and given to the browser once, after the
        ' loops end.
        Dim strWebBrowserHTML As String
        modCommonCode.blnStoragePhysicalInformationCancelFlag = False
        With Windows_Environment_Assessment_Standard
            With .lstStoragePhysicalInformation
                .Items.Clear()
                .Groups.Clear()
                .Columns.Clear()
                ColumnSize0 = 200
                ColumnSize1 = 2000

                .Columns.Add("Name", ColumnSize0)
                .Columns.Add("Value", ColumnSize1)
                .Visible = False
                .SuspendLayout()
            End With
            .btnCancelStoragePhysicalInformation.Enabled = True
            .btnPopulateStoragePhysicalInformation.Enabled = False
            ' Empties the browser page at the start so old results are not shown while new ones
            ' are gathered; this needs the browser to already hold a document with a body.
            .webStoragePhysicalInformation.Document.Body.InnerHtml = ""
            .lstStoragePhysicalInformation.Visible = False
            .lstStoragePhysicalInformation.SuspendLayout()
            .lblStoragePhysicalInformationCount.Text = "0"
            .lblStoragePhysicalInformationStatus.Text = "Populating..."
        End With

        System.Windows.Forms.Application.DoEvents()

        If ToLog = True Then
            modCommonCode.WriteLogBlankLine()
            modCommonCode.WriteLogSectionHeader("Storage Physical Information")
            modCommonCode.WriteLogDivider()
        End If

        ' Opens the outer table. Drive rows are appended inside the loops, and the table is closed
        ' after the loops whether they ran to the end or were cancelled.
        strWebBrowserHTML = "<HTML><HEAD></HEAD><BODY><P><font face='arial' size='2'><Table border=1 style='border-collapse:collapse;' Width=90% Align=Center bgcolor=white>"
        strWebBrowserHTML = strWebBrowserHTML & "<TR><TD Colspan=7><B>Logical Disk Information:</TD></TR>"
        strWebBrowserHTML = strWebBrowserHTML & "<TH>Drive</TH><TH>Volume Name</TH><TH>File System<TH>Provider</TH><TH>Free Space</TH><TH>Total Size</TH>"
        ' Pass 1 reads local drives with DriveType 4 excluded, and pass 2 reads mapped network
        ' drives, so network drives come from the mapping query instead. The inner Exit For on
        ' cancel leaves only the drive loop; the check at the top of the next pass then ends the
        ' passes.
        For intQueryType = 1 To 2
            If modCommonCode.blnStoragePhysicalInformationCancelFlag = True Then Exit For
            Select Case intQueryType
                Case Is = 1
                    strQuery = "SELECT * FROM Win32_LogicalDisk Where DriveType <> 4"
                Case Is = 2
                    strQuery = "SELECT * FROM Win32_MappedLogicalDisk"
            End Select
            oDrives = New System.Management.ManagementObjectSearcher(strQuery)

            For Each queryitem In oDrives.Get
                If modCommonCode.blnStoragePhysicalInformationCancelFlag = True Then Exit For
                ' Every field is reset per drive because any read below can fail and be skipped by
                ' Resume Next. The reset makes a failed read show empty or 0 instead of the
                ' previous drive's value.
                strName = ""
                strCompressed = ""
                strDescription = ""
                strDeviceID = ""
                strDriveType = ""
                strFileSystem = ""
                dblSize = 0
                dblFreeSpace = 0
                sinFreeSpacePercent = 0
                strMediaType = ""
                strMediaTypeValue = ""
                strProviderName = ""
                strSupportsDiskQuotas = ""
                strSupportsFileBasedCompression = ""
                strSystemName = ""
                strVolumeDirty = ""
                strVolumeName = ""
                strVolumeSerialNumber = ""
                ' WMI values are assigned straight into String variables by implicit conversion; a
                ' property with no value arrives as Nothing.
                strName = queryitem("Caption")
                strCompressed = queryitem("Compressed")
                ' Mapped drives get a fixed description, which also feeds the fallback volume name
                ' below.
                Select Case intQueryType
                    Case Is = 1
                        strDescription = queryitem("Description")
                    Case Is = 2
                        strDescription = "Network Connection"
                End Select
                strDeviceID = queryitem("DeviceID")
                ' Maps the numeric DriveType to a label; a value outside 0 to 6 leaves the label
                ' empty from the reset.
                Select Case queryitem("DriveType")
                    Case Is = 0
                        strDriveType = "Unknown"
                    Case Is = 1
                        strDriveType = "No Root Directory"
                    Case Is = 2
                        strDriveType = "Removable Disk"
                    Case Is = 3
                        strDriveType = "Local Disk"
                    Case Is = 4
                        strDriveType = "Network Drive"
                    Case Is = 5
                        strDriveType = "Compact Disc"
                    Case Is = 6
                        strDriveType = "RAM Disk"
                End Select
                strDriveType = strDriveType
                strFileSystem = queryitem("FileSystem")

                ' Multiplying by 1 forces a numeric conversion of the WMI value into the Double.
                ' If the read fails, the value stays at 0 from the reset.
                dblFreeSpace = queryitem("FreeSpace") * 1
                ' MediaType codes are folded into a few labels, for example 5 and 13 both show as
                ' '3 1/2-Inch Floppy Disk'; codes not listed leave the label empty.
                Select Case queryitem("MediaType")
                    Case Is = 0
                        strMediaTypeValue = "Unknown Format is unknown"
                    Case Is = 1, 6, 7, 8, 9, 10, 15, 16, 19
                        strMediaTypeValue = "5 1/4-Inch Floppy Disk"
                    Case Is = 2, 3, 4, 5, 13, 14, 17, 18, 20, 21
                        strMediaTypeValue = "3 1/2-Inch Floppy Disk"
                    Case Is = 11
                        strMediaTypeValue = "Removable media other than floppy"
                    Case Is = 12
                        strMediaTypeValue = "Fixed hard disk media"
                    Case Is = 22
                        strMediaTypeValue = "8-Inch Floppy Disk"
                End Select
                strMediaType = strMediaTypeValue
                strProviderName = queryitem("ProviderName")
                ' A Double holds any disk's byte count exactly.
                dblSize = queryitem("Size") * 1

                strSupportsDiskQuotas = queryitem("SupportsDiskQuotas")
                strSupportsFileBasedCompression = queryitem("SupportsFileBasedCompression")
                strSystemName = queryitem("SystemName")
                strVolumeDirty = queryitem("VolumeDirty")
                strVolumeName = queryitem("VolumeName")
                strVolumeSerialNumber = queryitem("VolumeSerialNumber")
                ' A drive without a volume label shows its description in brackets, so an
                ' unlabelled mapped drive appears as '(Network Connection)'.
                If IsNothing(strVolumeName) Then strVolumeName = "(" & strDescription & ")"
                If IsNumeric(dblFreeSpace) = False Then dblFreeSpace = 0
                If IsNumeric(dblSize) = False Then dblSize = 0
                ' Size must be positive before dividing. Fix truncates toward zero: 25.6 GB free
                ' of 100 GB gives 25.6, which becomes 25, and any drive with less than 1% free
                ' becomes 0.
                If dblSize > 0 Then
                    sinFreeSpacePercent = Fix(dblFreeSpace / dblSize * 100)
                Else
                    sinFreeSpacePercent = 0
                End If

                ' Counts drives over both passes and numbers groups and log entries from 1.
                itemCount = itemCount + 1

                Dim strPercentFreeHTML
                strPercentFreeHTML = "<div width=100%>"
                ' The bar has two cells: a blue cell for used space, labelled 100 minus the free
                ' percentage, and a green cell for free space, labelled with the percentage. With
                ' 25% free, the blue cell gets width 74% and text 75%, and the green cell gets
                ' width 25% and text 25%.
                strPercentFreeHTML = strPercentFreeHTML & "<Table width=100%><TR><TD style='COLOR: #ffffff; PADDING-BOTTOM: 0px; TEXT-ALIGN: center; PADDING-TOP: 0px; PADDING-LEFT: 0px; MARGIN: 0px; PADDING-RIGHT: 0px; BACKGROUND-COLOR: blue;width: " & 99 - sinFreeSpacePercent & "%;'>" & 100 - sinFreeSpacePercent & "<B>%</B>&nbsp;</TD>"
                strPercentFreeHTML = strPercentFreeHTML & "<TD style='COLOR: #ffffff; PADDING-BOTTOM: 0px; TEXT-ALIGN: center; PADDING-TOP: 0px; PADDING-LEFT: 0px; MARGIN: 0px; PADDING-RIGHT: 0px; BACKGROUND-COLOR: green;width: " & sinFreeSpacePercent & "%;'>" & sinFreeSpacePercent & "<B>%</B>&nbsp;</TD></TR></TABLE></div>"
                ' One table row per drive with six cells; free space and size show the grouped
                ' byte count followed, in brackets, by the text from
                ' modCommonCode.ConvertMemorySize.
                strWebBrowserHTML = strWebBrowserHTML & "<TR><TD Align=Center> " & strName & "&nbsp;</TD>" & "<TD Align=Center> " & strVolumeName & "&nbsp;</TD>" & "<TD Align=Center>" & strFileSystem & "&nbsp;</TD>" & "<TD Align=Center>" & strProviderName & "&nbsp;</TD>" & "<TD Align=Center>" & FormatNumber(dblFreeSpace, 0) & " (" & modCommonCode.ConvertMemorySize(dblFreeSpace) & ")" & "&nbsp;</TD>" & "<TD Align=Center>" & FormatNumber(dblSize, 0) & " (" & modCommonCode.ConvertMemorySize(dblSize) & ")" & "&nbsp;</TD></TR>"
                ' When the percentage is 0, whether from a zero or missing size or from less than
                ' 1% free, a blank spacer row replaces the bar.
                If sinFreeSpacePercent <> 0 Then
                    strWebBrowserHTML = strWebBrowserHTML & "<TR><TD ColSpan=6>" & strPercentFreeHTML & "</TD></TR>"
                Else
                    strWebBrowserHTML = strWebBrowserHTML & "<TR><TD ColSpan=6>&nbsp;</TD></TR>"
                End If

                If ToLog = True Then
                    If intWriteLogOpition = 1 Then
                        ' Option 1 writes the whole drive as one entry, with the fields joined by
                        ' CRLF into a single string.
                        modCommonCode.WriteToLog("Item #: " & itemCount & vbCrLf &
                            "Name: " & strName & vbCrLf &
                            "Description: " & strDescription & vbCrLf &
                            "Compressed: " & strCompressed & vbCrLf &
                            "Device ID: " & strDeviceID & vbCrLf &
                            "Drive Type: " & strDriveType & vbCrLf &
                            "File System: " & strFileSystem & vbCrLf &
                            "Size: " & FormatNumber(dblSize, 0) & " (" & modCommonCode.ConvertMemorySize(dblSize) & ")" & vbCrLf &
                            "Free Space: " & FormatNumber(dblFreeSpace, 0) & " (" & modCommonCode.ConvertMemorySize(dblFreeSpace) & ")" & vbCrLf &
                            "% Free Space: " & sinFreeSpacePercent & vbCrLf &
                            "Media Type: " & strMediaType & vbCrLf &
                            "Provider Name: " & strProviderName & vbCrLf &
                            "Supports Disk Quotas: " & strSupportsDiskQuotas & vbCrLf &
                            "Supports File Based Compression: " & strSupportsFileBasedCompression & vbCrLf &
                            "System Name: " & strSystemName & vbCrLf &
                            "Volume Dirty: " & strVolumeDirty & vbCrLf &
                            "Volume Name: " & strVolumeName & vbCrLf &
                            "Volume Serial Number: " & strVolumeSerialNumber, "")
                    End If

                    If intWriteLogOpition = 2 Then
                        modCommonCode.WriteToLog("Item #: " & itemCount, "")
                        modCommonCode.WriteToLog("Name: " & strName, "")
                        modCommonCode.WriteToLog("Description: " & strDescription, "")
                        modCommonCode.WriteToLog("Compressed: " & strCompressed, "")
                        modCommonCode.WriteToLog("Device ID: " & strDeviceID, "")
                        modCommonCode.WriteToLog("Drive Type: " & strDriveType, "")
                        modCommonCode.WriteToLog("File System: " & strFileSystem, "")
                        modCommonCode.WriteToLog("Size: " & FormatNumber(dblSize, 0) & " (" & modCommonCode.ConvertMemorySize(dblSize) & ")", "")
                        modCommonCode.WriteToLog("Free Space: " & FormatNumber(dblFreeSpace, 0) & " (" & modCommonCode.ConvertMemorySize(dblFreeSpace) & ")", "")
                        modCommonCode.WriteToLog("% Free Space: " & sinFreeSpacePercent, "")
                        modCommonCode.WriteToLog("Media Type: " & strMediaType, "")
                        modCommonCode.WriteToLog("Provider Name: " & strProviderName, "")

                        modCommonCode.WriteToLog("Supports Disk Quotas: " & strSupportsDiskQuotas, "")
                        modCommonCode.WriteToLog("Supports File Based Compression: " & strSupportsFileBasedCompression, "")
                        modCommonCode.WriteToLog("System Name: " & strSystemName, "")
                        modCommonCode.WriteToLog("Volume Dirty: " & strVolumeDirty, "")
                        modCommonCode.WriteToLog("Volume Name: " & strVolumeName, "")
                        modCommonCode.WriteToLog("Volume Serial Number: " & strVolumeSerialNumber, "")

                    End If
                    ' A divider follows each logged drive.
                    modCommonCode.WriteLogDivider()
                End If
                With lstStoragePhysicalInformation
                    Dim lstGroup As System.Windows.Forms.ListViewGroup
                    ' Group key and header are the running number and the caption, such as '1 -
                    ' C:'; the number keeps every group distinct.
                    lstGroup = .Groups.Add((itemCount).ToString & " - " & strName, (itemCount).ToString & " - " & strName)
                    Dim lstItem As System.Windows.Forms.ListViewItem
                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    ' Sixteen rows per group, an even number, so with ListItemColor every group
                    ' begins on the same colour.
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Name"
                    lstItem.SubItems.Add(strName)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Description"
                    lstItem.SubItems.Add(strDescription)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Compressed"
                    lstItem.SubItems.Add(strCompressed)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Device ID"
                    lstItem.SubItems.Add(strDeviceID)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Drive Type"
                    lstItem.SubItems.Add(strDriveType)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "File System"
                    lstItem.SubItems.Add(strFileSystem)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Size"
                    ' In the list, size and free space are shown as grouped byte counts only,
                    ' without the converted text used in the log and HTML.
                    lstItem.SubItems.Add(FormatNumber(dblSize, 0))
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Free Sapce"
                    lstItem.SubItems.Add(FormatNumber(dblFreeSpace, 0))
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "% Free Space"
                    ' CStr of the Single gives the whole-number percentage as text, such as 25.
                    lstItem.SubItems.Add(CStr(sinFreeSpacePercent))
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Media Type"
                    lstItem.SubItems.Add(strMediaType)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Provider Name"
                    lstItem.SubItems.Add(strProviderName)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Supports Disk Quotas"
                    lstItem.SubItems.Add(strSupportsDiskQuotas)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Supports File Based Compression"
                    lstItem.SubItems.Add(strSupportsFileBasedCompression)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "System Name"
                    lstItem.SubItems.Add(strSystemName)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Volume Dirty"
                    lstItem.SubItems.Add(strVolumeDirty)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Volume Name"
                    lstItem.SubItems.Add(strVolumeName)
                    .Items.Add(lstItem)

                    lstItem = New System.Windows.Forms.ListViewItem(lstGroup)
                    modStorageReletedInformation.ListItemColor(lstItem, lstStoragePhysicalInformation)
                    lstItem.Text = "Volume Serial Number"
                    lstItem.SubItems.Add(strVolumeSerialNumber)
                    .Items.Add(lstItem)

                End With

                With Windows_Environment_Assessment_Standard
                    ' Progress count per drive. The DoEvents after it repaints the label and
                    ' handles any pending click before the next drive.
                    .lblStoragePhysicalInformationCount.Text = itemCount.ToString
                End With

                System.Windows.Forms.Application.DoEvents()

            Next

        Next

        ' Closes the table and document; the finished HTML is assigned to the body's InnerHtml in
        ' a single step.
        strWebBrowserHTML = strWebBrowserHTML & "</TABLE></FONT></BODY></HTML>"
        With Windows_Environment_Assessment_Standard
            .webStoragePhysicalInformation.Document.Body.InnerHtml = strWebBrowserHTML
            .lstStoragePhysicalInformation.Visible = True
            .lstStoragePhysicalInformation.ResumeLayout()
        End With

        System.Windows.Forms.Application.DoEvents()

        If ToLog = True Then
            modCommonCode.WriteLogBlankLine()
            modCommonCode.WriteLogSectionHeader("End Of Storage Physical Information")
            modCommonCode.WriteLogBlankLine()
        End If

        ' Repeats the show and resume above, so the list ends up visible with its layout resumed.
        lstStoragePhysicalInformation.Visible = True
        lstStoragePhysicalInformation.ResumeLayout()
        ' Column widths are fitted to the header text only after all rows exist.
        modCommonCode.ResizeListViewColumns(lstStoragePhysicalInformation, System.Windows.Forms.ColumnHeaderAutoResizeStyle.HeaderSize)
        'Resize the master list view columns, but not the groups, to the header size.
        Windows_Environment_Assessment_Standard.lblStoragePhysicalInformationCount.Text = lstStoragePhysicalInformation.Groups.Count

        With Windows_Environment_Assessment_Standard
            .lblStoragePhysicalInformationStatus.Text = ""

            .btnCancelStoragePhysicalInformation.Enabled = False
            .btnPopulateStoragePhysicalInformation.Enabled = True
        End With

        ' Clears the cancel flag and pumps messages once more so the restored buttons repaint
        ' before returning.
        modCommonCode.blnStoragePhysicalInformationCancelFlag = False
        System.Windows.Forms.Application.DoEvents()

GetStoragePhysicalInformationToLog_Exit:
        Exit Sub

GetStoragePhysicalInformationToLog_Error:
        ' Resume Next skips any failing statement here too; the per-drive reset above keeps
        ' skipped reads from showing an earlier drive's values.
        Resume Next
    End Sub

    ''' <summary>
    ''' Sets a row's background from the number of rows already in the list, so it must be called
    ''' before the row is added. With 0 rows the new row is LightBlue, with 1 it is White, and with
    ''' 2 it is LightBlue again, so the stripes follow position across the whole list, not within
    ''' each group.
    ''' </summary>
    Public Sub ListItemColor(Item As System.Windows.Forms.ListViewItem, listview As System.Windows.Forms.ListView)
        ' Mod 2 on the current count: odd counts give White, and even counts, including an empty
        ' list, give LightBlue.
        If listview.Items.Count Mod 2 <> 0 Then
            Item.BackColor = Drawing.Color.White
        Else
            Item.BackColor = Drawing.Color.LightBlue
        End If
    End Sub

End Module
