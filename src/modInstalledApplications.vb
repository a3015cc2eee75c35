' Reads installed-application entries from the registry Uninstall keys into shared storage, then
' shows them in a grouped list view and optionally writes them to the log. GetInstalledAppsToLog
' fills the 1-based StartInstalledAppsList array, the StartInstalledAppsList2 list and
' TotalStartInstalledItems. OutPutInstalledAppsToLogs reads only array entries 1 to
' TotalStartInstalledItems, so it has to run after collection. Collection disables the populate
' button and hides the list view, and only the output pass shows the view again and re-enables the
' buttons. Both passes check blnInstalledApplicationsCancelFlag and call Application.DoEvents, so
' a cancel click can be handled mid-loop.
Option Explicit On
Imports System.Management
Imports Microsoft.Win32

Module modInstalledApplications
    Public Sub GetInstalledAppsToLog()
        Dim DisplayName As String = ""
        Dim RegistryKeyName As String = ""
        Dim InstalledVersion As String = ""
        Dim Publisher As String = ""
        Dim InstalledDate As String = ""
        Dim UnInstallString As String = ""
        Dim OriginalRegistryKey As String = ""


        Dim ItemCount As Integer = 0
        Dim i As Integer
        Dim RegistryKeyToExamine As String = ""
        ' UserInstalledApp and LocalMachineApp hold the same path and differ only in the hive they
        ' are opened under below, CurrentUser versus LocalMachine.
        Dim WOWNode6432App As String = "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall"
        Dim UserInstalledApp As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Dim LocalMachineApp As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"


        ' Cleared at the start so a cancel from an earlier run does not stop this one. The flag is
        ' reset again only at the end of OutPutInstalledAppsToLogs, so a cancel here also cuts the
        ' following output pass short.
        blnInstalledApplicationsCancelFlag = False


        ' Only the list is cleared. The array is overwritten from index 1 as new entries are
        ' found.
        StartInstalledAppsList2.Clear()

        With Windows_Environment_Assessment_Standard


            .btnCancelInstalledApplications.Enabled = True
            .btnPopulateInstalledApplications.Enabled = False


            ' The view stays hidden with layout suspended through collection, and
            ' OutPutInstalledAppsToLogs makes it visible and resumes layout.
            .lstInstalledApplications.Visible = False
            .lstInstalledApplications.SuspendLayout()


            Dim LastKeyIndex As Integer
            ' A 32-bit process stops after key index 1, so the Wow6432Node path is examined only
            ' when the process is 64-bit: 0 is current user, 1 is local machine, and 2 is local
            ' machine Wow6432Node.
            If Not Environment.Is64BitProcess Then
                LastKeyIndex = 1

            Else
                LastKeyIndex = 2
            End If


            For i = 0 To LastKeyIndex
                If blnInstalledApplicationsCancelFlag Then Exit For


                Dim MyRegkey As RegistryKey

                ' Each index from 0 to 2 assigns MyRegkey, so it is always set before the Nothing
                ' check.
                Select Case i
                    Case 0
                        RegistryKeyToExamine = UserInstalledApp
                        MyRegkey = Registry.CurrentUser.OpenSubKey(RegistryKeyToExamine)
                    Case 1
                        RegistryKeyToExamine = LocalMachineApp
                        MyRegkey = Registry.LocalMachine.OpenSubKey(RegistryKeyToExamine)
                    Case 2
                        RegistryKeyToExamine = WOWNode6432App
                        MyRegkey = Registry.LocalMachine.OpenSubKey(RegistryKeyToExamine)
                End Select

                ' OpenSubKey returns Nothing when the key does not exist, and that hive is then
                ' skipped.
                If MyRegkey Is Nothing Then Continue For

                Dim SubKeyName As String
                Dim SubKey As RegistryKey

                For Each SubKeyName In MyRegkey.GetSubKeyNames()
                    ' Checked for each subkey so a cancel handled by DoEvents below stops partway
                    ' through a hive; the outer loop then exits at its own check.
                    If blnInstalledApplicationsCancelFlag Then Exit For


                    Dim AppToAdd As New InstalledApplication


                    ' The fields are reset for each subkey so values from the previous entry
                    ' cannot leak into this one.
                    DisplayName = ""
                    RegistryKeyName = ""
                    InstalledVersion = ""
                    Publisher = ""
                    InstalledDate = ""
                    UnInstallString = ""
                    OriginalRegistryKey = ""


                    SubKey = MyRegkey.OpenSubKey(SubKeyName)


                    ' Only subkeys that have a DisplayName value count as applications; the others
                    ' are opened, skipped and closed. ItemCount rises first, so the first
                    ' application is stored at index 1.
                    If SubKey IsNot Nothing AndAlso SubKey.GetValue("DisplayName") IsNot Nothing Then
                        ItemCount = ItemCount + 1

                        Try

                            DisplayName = SubKey.GetValue("DisplayName").ToString()
                            ' Takes the last segment of the full key path: reverse the name, keep
                            ' what comes before the first backslash, and reverse it back. For
                            ' example, ...\Uninstall\Foo reversed starts with ooF\, InStr gives 4,
                            ' Left keeps 3 characters ooF, and reversing gives Foo.
                            RegistryKeyName = ReverseString(Left(ReverseString(SubKey.Name), InStr(ReverseString(SubKey.Name), "\") - 1))

                        Catch ex As Exception
                            ' If either step fails, such as a name with no backslash where InStr
                            ' returns 0 and Left gets -1, both fields are replaced, discarding a
                            ' DisplayName already read.
                            DisplayName = ReverseString("-")
                            RegistryKeyName = "-"


                        End Try


                        ' GetValue returns Nothing for a missing value, so ToString throws and the
                        ' field falls back to "-". The same pattern follows for each optional
                        ' value, so a missing value is stored as "-" rather than left empty.
                        Try : Publisher = SubKey.GetValue("Publisher").ToString()
                        Catch ex As Exception
                            Publisher = "-"

                        End Try

                        Try : InstalledDate = SubKey.GetValue("InstallDate").ToString()
                        Catch ex As Exception
                            InstalledDate = "-"

                        End Try

                        Try : InstalledVersion = SubKey.GetValue("DisplayVersion").ToString()
                        Catch ex As Exception
                            InstalledVersion = "-"

                        End Try


                        Try : UnInstallString = SubKey.GetValue("UninstallString").ToString()
                        Catch ex As Exception
                            UnInstallString = "-"

                        End Try


                        ' Unlike the other fields, a failure here leaves OriginalRegistryKey
                        ' empty.
                        Try : OriginalRegistryKey = SubKey.Name
                        Catch ex As Exception

                        End Try


                        ' Embedded NUL characters become spaces before trimming, so a trailing NUL
                        ' is removed along with surrounding whitespace. A value that is only
                        ' whitespace ends up empty and is later left out of the list view.
                        AppToAdd.DisplayName = Trim(DisplayName.Replace(ChrW(0), " "))
                        AppToAdd.RegistryKeyName = Trim(RegistryKeyName.Replace(ChrW(0), " "))
                        AppToAdd.InstalledVersion = Trim(InstalledVersion.Replace(ChrW(0), " "))
                        AppToAdd.Publisher = Trim(Publisher.Replace(ChrW(0), " "))
                        AppToAdd.InstalledDate = Trim(InstalledDate.Replace(ChrW(0), " "))
                        AppToAdd.UnInstallString = Trim(UnInstallString.Replace(ChrW(0), " "))
                        AppToAdd.OriginalRegistryKey = Trim(OriginalRegistryKey.Replace(ChrW(0), " "))


                        ' The same object goes into both the 1-based array and the 0-based list,
                        ' and TotalStartInstalledItems tracks the last array index filled.
                        StartInstalledAppsList(ItemCount) = AppToAdd
                        StartInstalledAppsList2.Add(AppToAdd)
                        TotalStartInstalledItems = ItemCount


                    End If


                    ' DoEvents runs once per subkey, whether counted or not, letting the cancel
                    ' button's click set the flag before the next check.
                    Application.DoEvents()
                    If SubKey IsNot Nothing Then SubKey.Close()

                Next
                MyRegkey.Close()
            Next
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the list view from StartInstalledAppsList entries 1 to TotalStartInstalledItems,
    ''' one group per application with a Name/Value row for each non-empty field. When ToLog is True
    ''' it also writes each entry to the log between section headers. It restores the buttons and
    ''' visibility left by GetInstalledAppsToLog and clears the cancel flag.
    ''' </summary>
    Public Sub OutPutInstalledAppsToLogs(ByVal ToLog As Boolean)
        ' Any runtime error resumes at the statement after the one that failed, so a bad entry
        ' does not stop the listing or leave the buttons disabled.
        On Error GoTo ErrHandler


        Dim i As Integer
        ' Chooses the log layout: 1 writes each entry as one multi-line WriteToLog call, and 2
        ' writes one call per field. It is set to 1 here.
        Dim PrintVersion As Integer = 1


        With Windows_Environment_Assessment_Standard.lstInstalledApplications
            Const ColumNameWidth As Integer = 200
            Const ColumValueWidth As Integer = 2000


            'Write out installed applications
            If ToLog = True Then
                WriteLogSectionHeader("Installed Applications List")
                WriteToLog("Total Installed Applications: " & TotalStartInstalledItems, "")
                WriteLogDivider()


            End If

            'List view CLEAR
            With .Items
                ' Items, groups and columns are cleared first so a repeated run does not append to
                ' an earlier listing.
                .Clear()
            End With
            .Groups.Clear()
            With .Columns
                .Clear()
                ' These starting widths are replaced by ResizeListViewColumns at the end.
                .Add("Name", ColumNameWidth)
                .Add("Value", ColumValueWidth)
            End With
            .Visible = False
            .SuspendLayout()
            Dim ItemGroup As ListViewGroup


            ' Starts at index 1 because collection stores the first application there.
            For i = 1 To TotalStartInstalledItems
                'check to see if user requested stop
                If blnInstalledApplicationsCancelFlag Then Exit For

                If ToLog = True Then


                    If PrintVersion = 1 Then
                        WriteToLog("Item #: " & i & vbNewLine &
                                   "Name: " & StartInstalledAppsList(i).DisplayName & vbNewLine &
                                   "Registry Key Name: " & StartInstalledAppsList(i).RegistryKeyName & vbNewLine &
                                   "Version: " & StartInstalledAppsList(i).InstalledVersion & vbNewLine &
                                   "Publisher: " & StartInstalledAppsList(i).Publisher & vbNewLine &
                                   "Installed Date: " & StartInstalledAppsList(i).InstalledDate & vbNewLine &
                                   "UnInstall String: " & StartInstalledAppsList(i).UnInstallString & vbNewLine &
                                   "Original Registry Key: " & StartInstalledAppsList(i).OriginalRegistryKey, "")
                    End If


                    If PrintVersion = 2 Then
                        WriteToLog("Item #: " & i, "")
                        WriteToLog("Name: " & StartInstalledAppsList(i).DisplayName, "")
                        WriteToLog("Registry Key Name: " & StartInstalledAppsList(i).RegistryKeyName, "")
                        WriteToLog("Version: " & StartInstalledAppsList(i).InstalledVersion, "")
                        WriteToLog("Publisher: " & StartInstalledAppsList(i).Publisher, "")
                        WriteToLog("Installed Date: " & StartInstalledAppsList(i).InstalledDate, "")
                        WriteToLog("UnInstall String: " & StartInstalledAppsList(i).UnInstallString, "")
                        WriteToLog("Original Registry Key: " & StartInstalledAppsList(i).OriginalRegistryKey, "")

                    End If

                    WriteLogDivider()

                End If

                'SETUP THE ListView ITEMS
                ItemGroup = .Groups.Add(i.ToString() & " - " & StartInstalledAppsList(i).DisplayName, i.ToString() & " - " & StartInstalledAppsList(i).DisplayName)

                ' Only non-empty fields get a row. Missing registry values were stored as "-" and
                ' still appear.
                If StartInstalledAppsList(i).DisplayName <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Display Name"
                    Item.SubItems.Add(StartInstalledAppsList(i).DisplayName)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If

                If StartInstalledAppsList(i).RegistryKeyName <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Registry Key Name"
                    Item.SubItems.Add(StartInstalledAppsList(i).RegistryKeyName)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If

                If StartInstalledAppsList(i).InstalledVersion <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Installed Version"
                    Item.SubItems.Add(StartInstalledAppsList(i).InstalledVersion)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If


                If StartInstalledAppsList(i).Publisher <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Publisher"
                    Item.SubItems.Add(StartInstalledAppsList(i).Publisher)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If


                If StartInstalledAppsList(i).InstalledDate <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Installed Date"
                    Item.SubItems.Add(StartInstalledAppsList(i).InstalledDate)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If


                If StartInstalledAppsList(i).UnInstallString <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Uninstall String"
                    Item.SubItems.Add(StartInstalledAppsList(i).UnInstallString)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If


                If StartInstalledAppsList(i).OriginalRegistryKey <> "" Then
                    Dim Item = New ListViewItem(ItemGroup)
                    ListItemColor(Item, Windows_Environment_Assessment_Standard.lstInstalledApplications)
                    Item.Text = "Original Registry Key"
                    Item.SubItems.Add(StartInstalledAppsList(i).OriginalRegistryKey)
                    Windows_Environment_Assessment_Standard.lstInstalledApplications.Items.Add(Item)
                End If


                With Windows_Environment_Assessment_Standard
                    ' Shows the current index as progress while the loop runs.
                    .lblInstalledApplicationsCount.Text = i.ToString
                End With

                Application.DoEvents()


            Next


            With Windows_Environment_Assessment_Standard
                .lstInstalledApplications.Visible = True
                .lstInstalledApplications.ResumeLayout()
            End With


            If ToLog = True Then
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of Installed Application List")
                WriteLogBlankLine()
            End If

            With Windows_Environment_Assessment_Standard
                .lblInstalledApplicationsStatus.Text = ""
                .btnCancelInstalledApplications.Enabled = False
                .btnPopulateInstalledApplications.Enabled = True
            End With
            .Visible = True
            .ResumeLayout()
            ' Column widths are fitted to the headers once all rows are in place.
            ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstInstalledApplications, ColumnHeaderAutoResizeStyle.HeaderSize)
            ' The final count is the number of groups, one per application shown, which is lower
            ' than the total if the loop was cancelled.
            Windows_Environment_Assessment_Standard.lblInstalledApplicationsCount.Text = Windows_Environment_Assessment_Standard.lstInstalledApplications.Groups.Count
            ' Reset here so the next collection or listing starts uncancelled.
            blnInstalledApplicationsCancelFlag = False
            Application.DoEvents()

        End With
        Exit Sub
ErrHandler:
        Resume Next
    End Sub


    ''' <summary>
    ''' Alternates row colours by the number of items already in the view before this one is added:
    ''' an even count gives LightBlue and an odd count gives White. The first row (count 0) is light
    ''' blue and the second is white, and the pattern runs across the whole view rather than
    ''' restarting in each group.
    ''' </summary>
    Public Sub ListItemColor(ByVal Item As ListViewItem, ByVal listview As ListView)
        If listview.Items.Count Mod 2 <> 0 Then
            Item.BackColor = Color.White
        Else
            Item.BackColor = Color.LightBlue
        End If
    End Sub

End Module
