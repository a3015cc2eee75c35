''' <summary>
''' Reads file-extension associations from HKEY_CLASSES_ROOT into the file-associations list view
''' and, optionally, the log. GetFileAssociationsToLog walks every root key whose name begins with a
''' dot and reads its default value, Content Type and PerceivedType. It follows that default value
''' to another root key for a description and for each Shell\verb\Command command line. Verb
''' commands collect in the module-level strActionsCommands collection, which is emptied after each
''' extension's rows are added. ListItemColor picks each row's background from how many rows the
''' list already holds, so it is called before the row is added.
''' </summary>
Module modFileAssociationsInformation
    ''' <summary>
    ''' Shared across calls; it holds the "VERB  -  command" lines of the extension being processed
    ''' and must be cleared once they have been turned into rows.
    ''' </summary>
    Public strActionsCommands As New System.Collections.ObjectModel.Collection(Of String)
    Public Sub GetFileAssociationsToLog(ToLog As Boolean)
        ' Counts only extension keys; it numbers both the log items and the group headers.
        Dim intSI_FileAssociations As Integer
        ' On error, Resume Next continues with the following statement, so a failed registry read
        ' leaves its variable as it was last set.
        On Error GoTo ErrorHandler
        ' Fixed at 1 here, so each item is logged with a single WriteToLog call; value 2 would log
        ' one call per field.
        Dim intWriteLogOption As Integer = 1
        Dim mlv_MainListView As ListView = Windows_Environment_Assessment_Standard.lstFileAssociations
        Dim intItemCol1Width As Integer = 200
        Dim intItemCol2Width As Integer = 2000
        Dim rkRegistryKey As Microsoft.Win32.RegistryKey
        Dim strDefaultValue As String
        Dim strKeyPathProgIDAction As String

        Dim strClassName As String = ""
        Dim strDescription As String = ""
        Dim strContentType As String = ""
        Dim strPerceivedType As String = ""
        Dim strActionsCommandsList As String = ""
        Dim strCommandsList As String = ""
        Dim strActionsCommands1 As String = ""
        Dim strActionsCommandsListLine As String = ""
        Dim strActionsCommandLine As String = ""

        'Set the Refresh Flags to cancel the population of the information
        blnFileAssociationsCancelFlag = False


        ' Hides the list and suspends its layout while thousands of rows are added, and locks
        ' Populate until the run ends.
        With Windows_Environment_Assessment_Standard

            .btnCancelFileAssociations.Enabled = True
            .btnPopulateFileAssociations.Enabled = False
            .lstFileAssociations.Visible = False
            .lstFileAssociations.SuspendLayout()
            .lblFileAssociationsCount.Text = "0"
            .lblFileAssociationsStatus.Text = "Populating..."

        End With
        Application.DoEvents()

        If ToLog = True Then
            WriteLogBlankLine()
            WriteLogSectionHeader("File Associations Information")
            WriteLogDivider()
        End If


        ' Items, groups and columns are cleared so a repeated run rebuilds the list instead of
        ' appending to it.
        mlv_MainListView.Items.Clear() 'Removes the previous entries.
        mlv_MainListView.Groups.Clear() 'Removes the previous groups.
        mlv_MainListView.Columns.Clear() 'Removes the previous columns.

        mlv_MainListView.Columns.Add("Name", intItemCol1Width)
        mlv_MainListView.Columns.Add("Value", intItemCol2Width)
        mlv_MainListView.Visible = False
        mlv_MainListView.SuspendLayout()

        ' An empty subkey name opens HKEY_CLASSES_ROOT itself, read-only.
        Dim ClassesRootKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("")

        ' The cancel flag is checked before each key; DoEvents at the end of each pass lets queued
        ' events run, so a change to the flag is seen at the next key.
        For Each strClassesSubKey As String In ClassesRootKey.GetSubKeyNames()
            If blnFileAssociationsCancelFlag Then Exit For
            'Clear all variables
            strClassName = ""
            strDescription = ""
            strDefaultValue = ""
            strContentType = ""
            strPerceivedType = ""
            strActionsCommandsList = ""
            strCommandsList = ""
            strActionsCommandsListLine = ""
            strActionsCommandLine = ""

            rkRegistryKey = ClassesRootKey.OpenSubKey(strClassesSubKey)

            If rkRegistryKey IsNot Nothing Then

                strClassName = strClassesSubKey


                ' Only names beginning with "." are file extensions; other keys are opened and
                ' closed but produce no output.
                If Left(Trim(strClassName), 1) = "." Then

                    ' The extension's default value names another root key, used below for the
                    ' description and verbs.
                    strDefaultValue = rkRegistryKey.GetValue("").ToString
                    If strDefaultValue <> "" Then
                        strDefaultValue = strDefaultValue
                    Else
                        strDefaultValue = ""
                    End If

                    strContentType = rkRegistryKey.GetValue("Content Type").ToString
                    If strContentType <> "" Then
                        strContentType = strContentType
                    Else
                        strContentType = ""
                    End If

                    strPerceivedType = rkRegistryKey.GetValue("PerceivedType").ToString
                    If strPerceivedType <> "" Then
                        strPerceivedType = strPerceivedType
                    Else
                        strPerceivedType = ""
                    End If

                    ' With no default value there is nothing to follow, so description and actions
                    ' stay empty.
                    If strDefaultValue <> "" Then
                        ' The description is the default value of the key that the extension
                        ' points to; if that key is absent the read fails and the description
                        ' stays empty.
                        strDescription = ClassesRootKey.OpenSubKey(strDefaultValue).GetValue("").ToString

                        If strDescription <> "" Then
                            strDescription = strDescription
                        Else
                            strDescription = ""
                        End If

                        strActionsCommandsList = ""
                        strCommandsList = ""
                        strActionsCommandsListLine = ""

                        ' Each subkey of Shell is a verb such as open or print, and its Command
                        ' subkey's default value is the command line.
                        Dim ShellKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(strDefaultValue & "\Shell\")
                        Dim Classes = Microsoft.Win32.Registry.ClassesRoot

                        For Each strCommandsSubKey As String In ShellKey.GetSubKeyNames()
                            strKeyPathProgIDAction = strDefaultValue & "\Shell\" & strCommandsSubKey & "\Command\"

                            ' Verbs without a Command subkey are skipped.
                            If Classes.OpenSubKey(strKeyPathProgIDAction) IsNot Nothing Then
                                ' Emptied first: a Command key with no value leaves it empty
                                ' rather than holding the previous verb's command.
                                strActionsCommands1 = ""
                                strActionsCommands1 = Classes.OpenSubKey(strKeyPathProgIDAction).GetValue("").ToString
                                ' The first verb starts the lists and later verbs are appended
                                ' after a line feed. With verbs open and print, the collection
                                ' gets "OPEN  -  cmd1" and "PRINT  -  cmd2", and the log line
                                ' becomes "open - cmd1", LF, "print - cmd2".
                                If strActionsCommandsList = "" Then
                                    strActionsCommandsList = strCommandsSubKey
                                    strCommandsList = strActionsCommands1
                                    strActionsCommandLine = UCase(strCommandsSubKey) & "  -  " & strActionsCommands1
                                    strActionsCommands.Add(strActionsCommandLine)
                                    If ToLog = True Then
                                        strActionsCommandsListLine = strActionsCommandsList & " - " & strCommandsList
                                    End If
                                Else
                                    strActionsCommandsList = strActionsCommandsList & vbLf & strCommandsSubKey
                                    strCommandsList = strCommandsList & vbLf & strActionsCommands1
                                    strActionsCommandLine = UCase(strCommandsSubKey) & "  -  " & strActionsCommands1
                                    strActionsCommands.Add(strActionsCommandLine)
                                    If ToLog = True Then
                                        strActionsCommandsListLine = strActionsCommandsListLine & vbLf & strCommandsSubKey & " - " & strActionsCommands1
                                    End If
                                End If

                            End If

                        Next
                        Classes = Nothing
                        ShellKey = Nothing
                    End If


                    ' <SIU>
                    ' Increment the counter
                    intSI_FileAssociations += 1
                    ' The log item is written before the list rows so both use the same counter
                    ' value.
                    If ToLog = True Then
                        If intWriteLogOption = 1 Then
                            WriteToLog("Item # " & intSI_FileAssociations & vbCrLf &
                                       "Class Name: " & strClassName & vbCrLf &
                                       "Description: " & strDescription & vbCrLf &
                                       "Class Default Value: " & strDefaultValue & vbCrLf &
                                       "Content Type: " & strContentType & vbCrLf &
                                       "Perceived Type: " & strPerceivedType & vbCrLf &
                                       "Actions / Commands: " & vbLf &
                                       strActionsCommandsListLine, "")
                        End If
                        If intWriteLogOption = 2 Then

                            WriteToLog("Item # " & intSI_FileAssociations, "")
                            WriteToLog("Class Name: " & strClassName, "")
                            WriteToLog("Description: " & strDescription, "")
                            WriteToLog("Class Default Value: " & strDefaultValue, "")
                            WriteToLog("Content Type: " & strContentType, "")
                            WriteToLog("Perceived Type: " & strPerceivedType, "")
                            WriteToLog("Actions / Commands: " & vbLf &
                                       strActionsCommandsListLine, "")

                        End If

                        WriteLogDivider()
                    End If

                    ' Add New Group to listview
                    Dim Group = mlv_MainListView.Groups.Add(intSI_FileAssociations.ToString & " - " & strClassName, intSI_FileAssociations.ToString & " - " & strClassName)
                    ' Passing the group to the constructor places the row in that group.
                    Dim Item = New ListViewItem(Group)

                    ' Assign the proper alternating backgound color to the item
                    ListItemColor(Item, mlv_MainListView)

                    Item.Text = "Class Name" 'This is the name of the item being enumerated
                    Item.SubItems.Add(strClassName) 'This is then class name of the item
                    mlv_MainListView.Items.Add(Item)

                    ' Each field becomes its own row in the group: class name, description,
                    ' default value, content type and perceived type, followed by one row per
                    ' verb.
                    Item = New ListViewItem(Group)
                    ListItemColor(Item, mlv_MainListView)
                    Item.Text = "Description"
                    Item.SubItems.Add(strDescription)
                    mlv_MainListView.Items.Add(Item)

                    Item = New ListViewItem(Group)
                    ListItemColor(Item, mlv_MainListView)
                    Item.Text = "Class Default Value"
                    Item.SubItems.Add(strDefaultValue)
                    mlv_MainListView.Items.Add(Item)

                    Item = New ListViewItem(Group)
                    ListItemColor(Item, mlv_MainListView)
                    Item.Text = "Content Type"
                    Item.SubItems.Add(strContentType)
                    mlv_MainListView.Items.Add(Item)

                    Item = New ListViewItem(Group)
                    ListItemColor(Item, mlv_MainListView)
                    Item.Text = "Perceived Type"
                    Item.SubItems.Add(strPerceivedType)
                    mlv_MainListView.Items.Add(Item)

                    ' A VB local declared in a loop body without an initializer keeps its value
                    ' between passes, which is why it is reset to 0 below.
                    Dim i As Integer
                    ' Numbers each verb row in collection order, e.g. "Actions / Command  (1)",
                    ' "(2)".
                    For Each strActionsCommand As String In strActionsCommands
                        i += 1
                        Item = New ListViewItem(Group)
                        ListItemColor(Item, mlv_MainListView)
                        Item.Text = "Actions / Command  (" & i.ToString & ")"
                        Item.SubItems.Add(strActionsCommand)
                        mlv_MainListView.Items.Add(Item)
                    Next
                    i = 0
                    ' Emptying the shared collection stops this extension's commands from
                    ' appearing under the next one.
                    strActionsCommands.Clear()

                    With Windows_Environment_Assessment_Standard
                        ' Refresh repaints the label at once, so the running count shows during
                        ' the scan.
                        .lblFileAssociationsCount.Text = intSI_FileAssociations.ToString
                        .lblFileAssociationsCount.Refresh()

                    End With

                    ' </SIU>

                End If
                ' The key is closed for every opened subkey, extension or not.
                rkRegistryKey.Close()
            End If

            Application.DoEvents()

        Next
        ' Makes the form visible and resumes the list view's layout, pairing the SuspendLayout in
        ' the opening With block.
        With Windows_Environment_Assessment_Standard
            .Visible = True
            .lstFileAssociations.ResumeLayout()
        End With
        Application.DoEvents()

        If ToLog = True Then
            WriteLogBlankLine()
            WriteLogSectionHeader("End Of File Associations Information")
            WriteLogBlankLine()
        End If


        With Windows_Environment_Assessment_Standard
            .lblFileAssociationsStatus.Text = ""

            .btnCancelFileAssociations.Enabled = False
            .btnPopulateFileAssociations.Enabled = True
        End With

        ' Shows the list and pairs the second SuspendLayout call made before the rows were added.
        mlv_MainListView.Visible = True
        mlv_MainListView.ResumeLayout()

        'Resize the columns to the maximum value of the column width.
        ResizeListViewColumns(mlv_MainListView, ColumnHeaderAutoResizeStyle.HeaderSize)

        ' Replaces the running count with the group total, one group per listed extension.
        Windows_Environment_Assessment_Standard.lblFileAssociationsCount.Text = CStr(mlv_MainListView.Groups.Count)

        With Windows_Environment_Assessment_Standard
            .lblFileAssociationsStatus.Text = ""

            .btnCancelFileAssociations.Enabled = False
            .btnPopulateFileAssociations.Enabled = True
        End With

        'Set the Refresh Flags to false so the population can occur again.
        blnFileAssociationsCancelFlag = False

        Application.DoEvents()

        Exit Sub 'Done with subroutine GetFileAssociationsToLog

        'Subroutine Specific Error Handler
ErrorHandler:

        Resume Next

    End Sub

    ''' <summary>
    ''' Colours a row by the list's current item count, so it must run before Items.Add: with 0 rows
    ''' the new row is light blue, with 1 it is white. The alternation runs across the whole list,
    ''' not per group.
    ''' </summary>
    Public Sub ListItemColor(Item As ListViewItem, listview As ListView)

        If listview.Items.Count Mod 2 = 0 Then
            Item.BackColor = Color.LightBlue
        Else
            Item.BackColor = Color.White
        End If

    End Sub

End Module
