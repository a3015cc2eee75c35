''' <summary>
''' Lists every value of the KnownFolders.KnownFolder enum with its names, type and paths, filling
''' the special folders list view and, when ToLog is True, the log. Values whose folder type is
''' "VIRTUAL" are read but skipped. Each remaining folder gets its own numbered group of seven rows
''' and, in the log, one record followed by a divider. The cancel flag is checked at the top of each
''' pass. DoEvents lets a cancel click be processed, and a set flag jumps to the shared finishing
''' code. ListItemColor shades the rows by their position in the list.
''' </summary>
Module modSpecialFoldersInformation

    Public Sub GetSpecialFoldersToLog(ToLog As Boolean)
        ' Fixed at 1, so each log record is written as one multi-line entry. The value 2 would
        ' instead write one entry per field.
        Dim viewType As Integer = 1
        Dim knownFolderItem As KnownFolders.KnownFolder
        Dim lview As ListView = Windows_Environment_Assessment_Standard.lstSpecialFolders
        Dim ColumnOneWidth As Integer = 200
        Dim ColumnTwoWidth As Integer = 2000
        Dim tempItemForLogName As String = ""
        Dim tempItemForLogDisplayName As String = ""
        Dim tempItemForLogLegacyDisplayName As String = ""
        Dim tempItemForLogType As String = ""
        Dim tempItemForLogPath As String = ""
        Dim tempItemForLogDefaultPath As String = ""
        Dim tempItemForLogLegacyDefaultPath As String = ""
        Dim itemCount As Integer

        ' Reset before the loop, so only a cancel clicked during this run can stop it.
        blnSpecialFoldersCancelFlag = False
        With Windows_Environment_Assessment_Standard
            With .lstSpecialFolders
                ' Items, groups and columns are all cleared, so repeated runs rebuild the list
                ' rather than adding to it, and group numbering starts again at 1.
                .Items.Clear()
                .Groups.Clear()
                .Columns.Clear()
                .Columns.Add("Name", ColumnOneWidth)
                .Columns.Add("Value", ColumnTwoWidth)
                ' The list is hidden and its layout suspended while rows are added, and shown
                ' again only after the loop ends or is cancelled.
                .Visible = False
                .SuspendLayout()
            End With
            .btnCancelSpecialFolders.Enabled = True
            .btnPopulateSpecialFolders.Enabled = False
            .lstSpecialFolders.Visible = False
            .lstSpecialFolders.SuspendLayout()
            .lblSpecialFoldersCount.Text = "0"
            .lblSpecialFoldersStatus.Text = "Populating..."
            ' Lets the disabled button and the "Populating..." text paint before the long loop
            ' starts.
            Application.DoEvents()
        End With

        If ToLog = True Then
            WriteLogBlankLine()
            WriteLogSectionHeader("Special Folders Information")
            WriteLogDivider()
        End If

        ' GetValues yields every enum value, including those that will later be skipped as
        ' virtual.
        For Each knownFolderItem In [Enum].GetValues(GetType(KnownFolders.KnownFolder))
            ' Cancelling skips the remaining folders but still runs the end-of-section log lines
            ' and restores the controls.
            If blnSpecialFoldersCancelFlag = True Then GoTo Gotoend

            'Get bits of data for each folder
            tempItemForLogName = knownFolderItem.ToString
            tempItemForLogDisplayName = KnownFolders.DisplayName(knownFolderItem)
            tempItemForLogLegacyDisplayName = KnownFolders.LegacyDisplayName(knownFolderItem)
            tempItemForLogType = KnownFolders.FolderType(knownFolderItem)
            'Current Path - knownFolderItem may return a PathNotFoundException
            'if there is no current path and that must be caught. If GetPath
            'returns an exception, post it to the variable for current path
            'instead of the path.
            Try
                tempItemForLogPath = KnownFolders.GetPath(knownFolderItem)
            Catch ex As PathNotFoundException
                tempItemForLogPath = "**** " & ex.Message
            End Try
            'Default path, like current path, may throw PathnotFoundException
            Try
                ' Unlike the current-path lookup, this catch takes any exception, and writes its
                ' message after "**** " in place of the path.
                tempItemForLogDefaultPath = KnownFolders.GetDefaultPath(knownFolderItem)
            Catch ex As Exception
                tempItemForLogDefaultPath = "**** " & ex.Message
            End Try
            tempItemForLogLegacyDefaultPath = KnownFolders.LegacyDefaultPath(knownFolderItem)

            ' Virtual folders are skipped entirely: they are not counted, logged or listed.
            If tempItemForLogType = "VIRTUAL" Then
            Else
                ' Counts only non-virtual folders, so the numbers in the list and in the log run
                ' without gaps.
                itemCount += 1
                If ToLog = True Then
                    If viewType = 1 Then
                        WriteToLog("Item #: " & itemCount & vbNewLine &
                                   "Referenced Folder: " & tempItemForLogName & vbNewLine &
                                   "Display Name: " & tempItemForLogDisplayName & vbNewLine &
                                   "Legacy Display Name: " & tempItemForLogLegacyDisplayName & vbNewLine &
                                   "Folder Type: " & tempItemForLogType & vbNewLine &
                                   "Current Path: " & tempItemForLogPath & vbNewLine &
                                   "Default Path: " & tempItemForLogDefaultPath & vbNewLine &
                                   "Legacy Default Path: " & tempItemForLogLegacyDefaultPath, "")
                    End If
                    ' Never reached while viewType stays 1.
                    If viewType = 2 Then
                        WriteToLog("Item #: " & itemCount, "")
                        WriteToLog("Referenced Folder: " & tempItemForLogName, "")
                        WriteToLog("Display Name: " & tempItemForLogDisplayName, "")
                        WriteToLog("Legacy Display Name: " & tempItemForLogLegacyDisplayName, "")
                        WriteToLog("Folder Type: " & tempItemForLogType, "")
                        WriteToLog("Current Path: " & tempItemForLogPath, "")
                        WriteToLog("Default Path: " & tempItemForLogDefaultPath, "")
                        WriteToLog("Legacy Default Path: " & tempItemForLogLegacyDefaultPath, "")
                    End If
                    WriteLogDivider()
                End If

                ' The same "n - name" text is used for both the group key and the header, such as
                ' "3 - " followed by the enum name for the third non-virtual folder. The number
                ' prefix keeps keys distinct even if two enum values give the same name.
                Dim group1 As ListViewGroup = lview.Groups.Add(itemCount.ToString & " - " & tempItemForLogName,
                    itemCount.ToString & " - " & tempItemForLogName)
                Dim item As ListViewItem
                ' Each of the seven rows is created in the folder's group and coloured before it
                ' is added, so its shade depends on the rows already in the list.
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Referenced Folder"
                item.SubItems.Add(tempItemForLogName)
                lview.Items.Add(item)
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Display Name"
                item.SubItems.Add(tempItemForLogDisplayName)
                lview.Items.Add(item)
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Legacy Display Name"
                item.SubItems.Add(tempItemForLogLegacyDisplayName)
                lview.Items.Add(item)
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Folder Type"
                item.SubItems.Add(tempItemForLogType)
                lview.Items.Add(item)
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Current Path"
                item.SubItems.Add(tempItemForLogPath)
                lview.Items.Add(item)
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Default Path"
                item.SubItems.Add(tempItemForLogDefaultPath)
                lview.Items.Add(item)
                item = New ListViewItem(group1)
                ListItemColor(item, lview)
                item.Text = "Legacy Default Path"
                item.SubItems.Add(tempItemForLogLegacyDefaultPath)
                lview.Items.Add(item)
                ' Updates the visible running count after each folder's rows are added.
                Windows_Environment_Assessment_Standard.lblSpecialFoldersCount.Text = itemCount.ToString
            End If
            Application.DoEvents()
        Next knownFolderItem

' Reached both at the normal end of the loop and from the cancel jump.
Gotoend:
        With Windows_Environment_Assessment_Standard
            .lstSpecialFolders.Visible = True
            .lstSpecialFolders.ResumeLayout()
        End With
        Application.DoEvents()

        If ToLog = True Then
            WriteLogBlankLine()
            WriteLogSectionHeader("End Of Special Folders Information")
            WriteLogBlankLine()
        End If
        lview.Visible = True
        lview.ResumeLayout()
        ResizeListViewColumns(lview, ColumnHeaderAutoResizeStyle.HeaderSize)
        ' After the lists are cleared, each non-virtual folder adds exactly one group, so this
        ' matches itemCount at the end.
        Windows_Environment_Assessment_Standard.lblSpecialFoldersCount.Text = lview.Groups.Count
        With Windows_Environment_Assessment_Standard
            .lblSpecialFoldersStatus.Text = ""
            .btnCancelSpecialFolders.Enabled = False
            .btnPopulateSpecialFolders.Enabled = True
        End With
        ' Cleared on exit as well, so a cancel click that arrives after the loop has ended does
        ' not carry over to the next run.
        blnSpecialFoldersCancelFlag = False
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Must be called before the item is added, because the shade comes from the number of rows
    ''' already in the list.
    ''' </summary>
    Public Sub ListItemColor(Item As ListViewItem, listview As ListView)
        ' A non-zero remainder counts as True. The first row sees a count of 0 and becomes
        ' LightBlue, the second sees 1 and becomes White, and so on alternately.
        If listview.Items.Count Mod 2 Then
            Item.BackColor = Color.White
        Else
            Item.BackColor = Color.LightBlue
        End If
    End Sub

End Module
