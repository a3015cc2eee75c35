Imports System.IO
Imports System.Management
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Module modCommonCode

    Public AutoUpdate As Boolean = False
    Public AutoUpdateCommandCalled As Boolean = False
    Public blnADComputerLookupCancelFlag As Boolean
    Public blnADUserLookupCancelFlag As Boolean
    Public blnAudioDevicesCancelFlag As Boolean = False
    Public blnBiosSmBiosPresent As Boolean
    ''' <summary>
    ''' Shared cancel request; ManagementInfoToListView clears it before a fill (a collector with a
    ''' loop of its own leaves it set) and resets it to False once it has acted on it.
    ''' </summary>
    Public blnCancel As Boolean
    Public blnCDDVDInformationCancelFlag As Boolean = False
    Public blnCpuPowerManagementSupported As Boolean
    Public blnDriversMicrosoftCancelFlag As Boolean = False
    Public blnDriversOEMCancelFlag As Boolean = False
    Public blnEnvironmentalVariablesSystemCancelFlag As Boolean = False
    Public blnEnvironmentalVariablesUserCancelFlag As Boolean = False
    Public blnEventErrorLogsCancelFlag As Boolean = False
    Public blnFileAssociationsCancelFlag As Boolean
    Public blnFontsCancelFlag As Boolean
    Public blnFullADComputerReportCancelFlag As Boolean
    Public blnFullADUserReportCancelFlag As Boolean
    Public blnInstalledApplicationsCancelFlag As Boolean = False
    Public blnIPV4NetworkTablesCancelFlag As Boolean = False
    Public blnMicrosoftOffice365UserIdentityInformationCancelFlag As Boolean
    Public blnMicrosoftOfficeAddinsCancelFlag As Boolean
    Public blnJavaVersionsCancelFlag As Boolean = False
    Public blnMemoryPhysicalCancelFlag As Boolean = False
    Public blnNetStatCancelFlag As Boolean
    Public blnNetworkAdaptersCancelFlag As Boolean = False
    Public blnPrinterDriversCancelFlag As Boolean = False
    Public blnPrinterInformationCancelFlag As Boolean = False
    Public blnPrinterSharesCancelFlag As Boolean = False
    Public blnPrintJobsCancelFlag As Boolean = False
    Public blnRunningProcessesCancelFlag As Boolean = False
    Public blnReliabilityRecordsCancelFlag As Boolean = False
    Public blnServicesInformationCancelFlag As Boolean
    Public blnSpecialFoldersCancelFlag As Boolean
    Public blnstartupCommandsCancelFlag As Boolean = False
    Public blnStorageInformationCancelFlag As Boolean = False
    Public blnStorageLogicalToPhysicalMappingCancelFlag As Boolean = False
    Public blnStoragePhysicalInformationCancelFlag As Boolean = False
    Public blnStorageSharesCancelFlag As Boolean = False
    Public blnTabChangedFlag As Boolean
    Public blnUserClickedSelection As Boolean
    Public ApplicationCloseTime As Date
    Public ApplicationLaunchtime As Date
    Public ApplicationRunFromFolder As String
    Public ARPIsRunning As Boolean
    Public BackgroundProcessArguments As String
    Public BackgroundProcessCommand As String
    Public BackgroundProcessName As String
    Public BackgroundProcessNameForLog As String
    Public ClickedNotNow As Boolean = False
    Public CloseButtonBackText As String
    Public CloseButtonFrontText As String
    Public CloseButtonMiddleText As String
    Public CreateLogFileSuccess As Boolean
    Public CiscoJabberStartupCurrentUser As Boolean
    Public CiscoJabberStartupLocalMachine As Boolean
    Public CustomLoggingFilePath As Boolean
    Public DefaultGridColumnSize As Integer = 100
    Public MinimumGridColumnSize As Integer = 100
    Public DeterminedLanguage As String
    Public Diagmode As Boolean = False
    Public DontLogBackgroundFlag As Boolean
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Public Function SendMessage(ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function
    ''' <summary>
    ''' No error handler here, so a log path that cannot be written raises to the caller.
    ''' </summary>
    Public Sub CloseOutLogThisSession()

        Using sw As StreamWriter = New StreamWriter(LoggingFileName, True)

            sw.WriteLine("* * * * * * * * * * End Of Log * * * * * * * * * *")
            sw.WriteLine("")

        End Using

    End Sub
    Public Sub CreateLogThisSession()

        On Error GoTo errorhandler

        'Need to check if the folder exists.  If not, create it.
        If Directory.Exists(LoggingPathInUse) = False Then

            Directory.CreateDirectory(LoggingPathInUse)

        End If

        ' Opened for append, so repeated runs on the same file add a new block rather than
        ' overwrite it.
        Using sw As StreamWriter = New StreamWriter(LoggingFileName, True)

            sw.WriteLine("* * * * * * * * * * Beginning Of Log * * * * * * * * * *")
            sw.WriteLine("")

        End Using

        CreateLogFileSuccess = True

        Exit Sub

errorhandler:

        ' Any error means the log was not created.
        CreateLogFileSuccess = False
    End Sub

    ''' <summary>
    ''' Reads a WMI datetime by position (yyyyMMddHHmmss prefix) and returns "MM-dd-yyyy HH:mm:ss";
    ''' the offset part is ignored, and short input yields shorter pieces rather than an error.
    ''' </summary>
    Public Function FormatDate(strValue As String) As String

        If (strValue Is Nothing) Or (strValue = "") Then

            FormatDate = ""

        Else

            FormatDate = Mid(strValue, 5, 2) & "-" & Mid(strValue, 7, 2) & "-" & Left(strValue, 4) & " " & Mid(strValue, 9, 2) & ":" & Mid(strValue, 11, 2) & ":" & Mid(strValue, 13, 2)

        End If

    End Function
    ''' <summary>
    ''' Same layout, date part only: "MM-dd-yyyy".
    ''' </summary>
    Public Function FormatDate2(strValue As String) As String

        If (strValue Is Nothing) Or (strValue = "") Then

            FormatDate2 = ""

        Else

            FormatDate2 = (Mid(strValue, 5, 2)) & "-" & (Mid(strValue, 7, 2)) & "-" & (Left(strValue, 4))

        End If

    End Function
    Public DontWarnAboutExportElevation As Boolean = False
    Public ForceMode As Boolean = False
    ''' <summary>
    ''' GB keeps two decimals and smaller units none: 5,368,709,120 gives "5.00 GB" and 1,536 gives
    ''' "2 KB". Negative input returns "".
    ''' </summary>
    Public Function FormatBytes(bytes As Double) As String

        Dim RoundedValue As Double

        If bytes >= 1073741824 Then

            RoundedValue = bytes / 1073741824
            FormatBytes = String.Format("{0:N2}", RoundedValue) + " GB"

        ElseIf (bytes >= 1048576) And (bytes <= 1073741823) Then

            RoundedValue = bytes / 1048576
            FormatBytes = String.Format("{0:N0}", RoundedValue) + " MB"

        ElseIf (bytes >= 1024) And (bytes <= 1048575) Then

            RoundedValue = bytes / 1024
            FormatBytes = String.Format("{0:N0}", RoundedValue) + " KB"

        ElseIf (bytes >= 0) And (bytes <= 1023) Then

            RoundedValue = bytes
            FormatBytes = String.Format("{0:N0}", bytes) + " bytes"

        Else

            FormatBytes = ""

        End If

    End Function
    ''' <summary>
    ''' Bands are tested top down, so GHz wins from 1,000,000,000 up: 2,400,000,000 gives "2.40 GHz"
    ''' and 1,500,000 gives "1.50 MHz". Negative input returns "".
    ''' </summary>
    Public Function FormatHertz(hertz As Double) As String

        'Returns an object containing the formatted value of Hertz
        Dim RoundedValue As Double


        If hertz >= 1000000000 Then

            RoundedValue = hertz / 1000000000
            FormatHertz = String.Format("{0:N2}", RoundedValue) + " GHz"

        ElseIf (hertz >= 1000000) And (hertz <= 999999999) Then

            RoundedValue = hertz / 1000000
            FormatHertz = String.Format("{0:N2}", RoundedValue) + " MHz"

        ElseIf (hertz >= 1000) And (hertz <= 999999) Then

            RoundedValue = hertz / 1000
            FormatHertz = String.Format("{0:N2}", RoundedValue) + " KHz"

        ElseIf (hertz >= 0) And (hertz <= 999) Then

            RoundedValue = hertz
            FormatHertz = String.Format("{0:N0}", hertz) + " Hz"

        Else

            FormatHertz = ""

        End If

    End Function
    Public Function ReverseString(input As String) As String
        Dim arr = input.ToCharArray()
        Array.Reverse(arr)
        Return New String(arr)
    End Function

    ''' <summary>
    ''' Keeps only the DC= parts, in order, joined with dots: "CN=PC1,OU=SITE,DC=CORP,DC=LOCAL"
    ''' gives "CORP.LOCAL". Input with no DC= part gives "".
    ''' </summary>
    Public Function ConvertDNToFQDN(DN As String) As String

        On Error GoTo FQDNReturn
        Dim FormattedDNStr As String = ""

        'Change To UPPERCASE For Consistency
        DN = UCase(DN)
        ' Uppercasing first lets "dc=" match the case-sensitive InStr test below.
        Dim StrSplitValue = Split(DN, ",")
        Dim intStringLength As Integer
        Dim var As String

        For i As Integer = LBound(StrSplitValue) To UBound(StrSplitValue)

            'Get the string value at the current element
            var = StrSplitValue(i)

            'Get the size of the string currently evaluting
            intStringLength = Len(var)

            'We want all of the DC = strings
            If InStr(StrSplitValue(i), "DC=") <> 0 Then

                If FormattedDNStr = "" Then

                    ' Drops the first three characters, so each part must begin with "DC=" with no
                    ' space after the comma.
                    FormattedDNStr = Strings.Right(var, (intStringLength - 3))

                Else

                    FormattedDNStr = FormattedDNStr & "." & Strings.Right(var, (intStringLength - 3))

                End If
            End If
        Next

        ConvertDNToFQDN = FormattedDNStr
        Exit Function

FQDNReturn:

        Resume Next
    End Function

    ''' <summary>
    ''' The unit checks run in rising order, so the largest matching unit wins: 8,589,934,592 bytes
    ''' gives "8 GB" and 1,610,612,736 gives "1.5 GB". Values under 1024 keep " Bytes".
    ''' </summary>
    Public Function ConvertMemorySize(Size As Single) As String

        On Error GoTo converterror
        ' Returns User Friendly memory Capacity
        ' Size: size in Bytes

        Dim CommaLocation As Integer
        Dim UserFriendlySize As String = Size
        Dim sSize As String

        Do While InStr(UserFriendlySize, ",") = -1
            CommaLocation = InStr(UserFriendlySize, ",")
            Size = Mid(UserFriendlySize, 1, CommaLocation - 1) & Mid(UserFriendlySize, CommaLocation + 1, Len(UserFriendlySize) - CommaLocation)
        Loop

        'Set as default
        sSize = " Bytes"

        'Format to User Friendly Size
        If Size >= 1024 Then sSize = " KB"
        If Size >= 1048576 Then sSize = " MB"
        If Size >= 1073741824 Then sSize = " GB"
        If Size >= 1099511627776 Then sSize = " TB"

        Select Case sSize

            Case " KB"

                Size = Math.Round(Size / 1024, 1)

            Case " MB"

                Size = Math.Round(Size / 1048576, 1)

            Case " GB"

                Size = Math.Round(Size / 1073741824, 1)

            Case " TB"

                Size = Math.Round(Size / 1099511627776, 1)

        End Select

        ConvertMemorySize = Size & sSize

        Exit Function

converterror:

        Resume Next

    End Function
    Public Sub CopyDataGridToClipBoard(DataGridName As DataGridView, TypeOfItem As String)

        ' GetClipboardContent returns Nothing when no cells are selected.
        If DataGridName.GetClipboardContent Is Nothing Then

            MsgBox("Nothing selected to copy to clipboard.", MsgBoxStyle.Information, "Nothing Selected To Copy:")

        Else

            Clipboard.SetDataObject(DataGridName.GetClipboardContent)
            Windows_Environment_Assessment_Standard.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            Windows_Environment_Assessment_Standard.NotifyIcon.BalloonTipText = "The information '" & TypeOfItem & "' has been copied to the Clipboard"
            Windows_Environment_Assessment_Standard.NotifyIcon.Text = "The information has been copied to the Clipboard"
            Windows_Environment_Assessment_Standard.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            Windows_Environment_Assessment_Standard.NotifyIcon.Visible = True
            ' Timeout in milliseconds; DoEvents then lets the balloon appear before the caller
            ' continues.
            Windows_Environment_Assessment_Standard.NotifyIcon.ShowBalloonTip(10000)
            Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' Copies the list as text: the title, a divider, a "-----group-----" heading each time the group
    ''' changes, and "name: value" for each item, as the sibling copy handlers do.
    ''' </summary>
    Public Sub CopyListViewToClipBoard(ListViewName As ListView, TypeOfItem As String)

        Dim strInformation As String = TypeOfItem & vbNewLine & "----------------------------------------" & vbNewLine
        Dim strGroupTracker As String = ""

        For Each Item As ListViewItem In ListViewName.Items
            If strGroupTracker <> Item.Group.ToString Then
                strGroupTracker = Item.Group.ToString
                strInformation = strInformation & vbNewLine & "-----" & strGroupTracker & "-----" & vbNewLine
            End If
            strInformation = strInformation & Item.Text & ": " & Item.SubItems(1).Text & vbNewLine
        Next

        Clipboard.SetText(strInformation)
        Windows_Environment_Assessment_Standard.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
        Windows_Environment_Assessment_Standard.NotifyIcon.BalloonTipText = "The '" & TypeOfItem & "' has been copied to the Clipboard"
        Windows_Environment_Assessment_Standard.NotifyIcon.Text = "The information has been copied to the Clipboard"
        Windows_Environment_Assessment_Standard.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
        Windows_Environment_Assessment_Standard.NotifyIcon.Visible = True
        Windows_Environment_Assessment_Standard.NotifyIcon.ShowBalloonTip(10000)
        Application.DoEvents()

    End Sub

    Public Sub ManagementInfoToListView(ByVal win32Class As String, ByRef listView As ListView, ByVal skipEmptyValues As Boolean, ByVal firstColumnHeaderWidth As Integer, ByVal secondColumnHeaderWidth As Integer, ByVal CancelRaised As Boolean, Optional ByRef CounterDisplay As Label = Nothing)

        'populates the given ListView with a two column listing of the propertis, values 
        'and optionaly type for the given Win32 Class

        'clear everything from the given listview
        With listView

            .Items.Clear()
            .Groups.Clear()
            .Columns.Clear()
            .Columns.Add("Name", firstColumnHeaderWidth)
            .Columns.Add("Value", secondColumnHeaderWidth)
            ' Hiding and suspending layout while filling avoids a redraw per item; every exit
            ' below, including cancel and the Finally, makes the list visible again.
            .Visible = False

            .SuspendLayout()
        End With

        Dim counter As Integer
        Dim Query As String

        ' Any text containing SELECT, in any case, is taken as a complete WQL query; anything else
        ' is treated as a class name.
        If InStr(UCase(win32Class), "SELECT") <> 0 Then

            Query = win32Class

        Else

            Query = "select * from " + win32Class

        End If

        Dim MgmtSearcher As New ManagementObjectSearcher(Query)
        blnCancel = False

        Try

            ' Query errors such as an unknown class surface while this enumeration runs and are
            ' reported by the outer Catch.
            For Each wmi As ManagementObject In MgmtSearcher.Get()

                Dim lvgGroup As ListViewGroup
                counter += 1
                If Not CounterDisplay Is Nothing Then

                    CounterDisplay.Text = counter.ToString
                    CounterDisplay.Refresh()

                End If

                Try

                    ' Indexing a property the class does not define throws, and the Catch below
                    ' names the group from wmi.ToString. If all three exist but hold Nothing,
                    ' lvgGroup is not assigned and keeps the previous object's group, because a Dim
                    ' without an initializer inside a loop keeps its value between passes.
                    If Not wmi("Name") Is Nothing Then

                        lvgGroup = listView.Groups.Add(counter.ToString & " - " & wmi("Name").ToString, counter.ToString & " - " & wmi("Name").ToString)

                    ElseIf Not wmi("Description") Is Nothing Then

                        lvgGroup = listView.Groups.Add(counter.ToString & " - " & wmi("Description").ToString, counter.ToString & " - " & wmi("Description").ToString)

                    ElseIf Not wmi("Caption") Is Nothing Then

                        lvgGroup = listView.Groups.Add(counter.ToString & " - " & wmi("Caption").ToString, counter.ToString & " - " & wmi("Caption").ToString)

                    End If

                Catch

                    lvgGroup = listView.Groups.Add(counter.ToString & " - " & wmi.ToString, counter.ToString & " - " & wmi.ToString)

                End Try

                If wmi.Properties.Count <= 0 Then

                    MsgBox("No Information Available", MsgBoxStyle.Information, "No Information")
                    ' Exit Sub inside the Try still runs the Finally, so the list is shown again.
                    Exit Sub

                Else

                    'add the properties from the propertysheet to the listview
                    For Each propertyData As PropertyData In wmi.Properties

                        Try

                            ' For the first object lvgGroup can still be Nothing, and the row is
                            ' then added without a group.
                            Dim lviProperty As New ListViewItem(lvgGroup)

                            ' Count is read before the add, so the first row is light blue and
                            ' rows alternate from there.
                            If listView.Items.Count Mod 2 <> 0 Then

                                lviProperty.BackColor = System.Drawing.Color.White

                            Else

                                lviProperty.BackColor = System.Drawing.Color.LightBlue

                            End If
                            'First subitem = Property Caption
                            lviProperty.Text = SplitUppercaseToString(propertyData.Name)

                            'second subitem = property value
                            If Not (propertyData.Value Is Nothing) AndAlso Not String.IsNullOrEmpty(propertyData.Value.ToString()) Then

                                'is it an array?
                                Select Case propertyData.Value.GetType().ToString()

                                    Case "System.String[]"
                                        'arrays of strings get flattened with space
                                        'padded ";" separators for each element
                                        Dim values As String() = DirectCast(propertyData.Value, String())
                                        Dim flat As String = ""
                                        For Each value As String In values
                                            ' NUL characters become spaces before trimming;
                                            ' elements are joined by single spaces, not ";", and
                                            ' the value ends with a trailing space.
                                            flat += Trim(value.Replace(Microsoft.VisualBasic.ChrW(0), " "c)) & " "
                                        Next
                                        lviProperty.SubItems.Add(flat)

                                    Case "System.UInt16[]"
                                        'arrays of ints get flattened with space padded ";" separators for each element
                                        Dim values As UShort() = DirectCast(propertyData.Value, UInt16())
                                        Dim flat As String = ""
                                        For Each value As UShort In values
                                            ' Same flattening as for string arrays.
                                            flat += Trim(value.ToString.Replace(Microsoft.VisualBasic.ChrW(0), " "c)) & " "
                                        Next
                                        lviProperty.SubItems.Add(flat)

                                    Case Else
                                        'everything else as .ToString
                                        lviProperty.SubItems.Add(Trim(propertyData.Value.ToString.Replace(Microsoft.VisualBasic.ChrW(0), " "c)))

                                End Select

                            ElseIf skipEmptyValues Then

                                'skip!
                                Continue For

                            Else

                                lviProperty.SubItems.Add("No Information Available")

                            End If

                            listView.Items.Add(lviProperty)

                        Catch ex As NullReferenceException
                        End Try
                        ' blnCancel is consumed here: it is reset so the next fill does not stop
                        ' at once, and the rows added so far stay in the list.
                        If blnCancel Then

                            blnCancel = False
                            listView.Visible = True
                            listView.ResumeLayout()
                            Exit Sub

                        End If
                        ' Lets the form handle clicks, which is how a cancel request can set
                        ' blnCancel while this loop runs.
                        Application.DoEvents()
                    Next

                End If
                If blnCancel Then

                    blnCancel = False
                    listView.Visible = True
                    listView.ResumeLayout()
                    Exit Sub

                End If
                Application.DoEvents()
            Next

        Catch excep As Exception

            MsgBox("Unable to retrieve information due to the following error: " + vbNewLine + excep.Message, MsgBoxStyle.Information, "Information Collection Error:")

        Finally

            listView.Visible = True
            listView.ResumeLayout()
            MgmtSearcher.Dispose()

        End Try

        Exit Sub

    End Sub
    Public Sub FlushMemory()

        GC.Collect()
        ' Waiting for finalizers lets finalizable objects release their resources before the
        ' working set is trimmed.
        GC.WaitForPendingFinalizers()

        If Environment.OSVersion.Platform = PlatformID.Win32NT Then

            ' Passing -1 for both sizes asks Windows to trim the process working set; pages are
            ' brought back as they are touched again.
            SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess.Handle, -1, -1)

        End If

    End Sub
    Public ForcedShutdownOfApplication As Boolean

    Public ForceEnglish As Boolean
    Public ForceFrench As Boolean
    Public ForcePortuguese As Boolean
    Public intADUserGroupCounter As Integer
    Public intTabLayoutSetting As Integer = 1
    Public intVidNumberOfControllers As Integer
    Public InstalledOfficeVersion As String
    Public IPConfig_AllIsRunning As Boolean
    Public LastKnownLogOnServer As String
    ''' <summary>
    ''' VB array bounds are inclusive: this holds 10,001 entries, indexes 0 to 10,000.
    ''' </summary>
    Public StartInstalledAppsList(10000) As InstalledApplication
    Public StartInstalledAppsList2 As New List(Of InstalledApplication)
    ''' <summary>
    ''' Returns the owner of the first explorer.exe process found, otherwise the last user shown at
    ''' the logon screen; every error resumes, so it returns "" rather than throwing.
    ''' </summary>
    Public Function LoggedOnUserName() As String

        On Error GoTo errorhandler

        '-------------------------------------------- 
        'Returns the currently logged on user's name
        '-------------------------------------------- 
        Dim objWMIService As ManagementObjectSearcher
        Dim item As ManagementObject
        Dim strCurrentUser As String
        Dim Query As New System.Management.SelectQuery("Win32_Process")

        objWMIService = New ManagementObjectSearcher(Query)
        strCurrentUser = ""
        For Each item In objWMIService.Get()

            If UCase(item("Name").ToString) = "EXPLORER.EXE" Then
                Dim OwnerInfo(1) As String
                ' GetOwner fills element 0 with the user name and element 1 with the domain.
                item.InvokeMethod("GetOwner", OwnerInfo)
                strCurrentUser = OwnerInfo(0)
                Exit For

            End If
        Next

        LoggedOnUserName = strCurrentUser

        If LoggedOnUserName = "" Then

            ' If the key itself is missing, GetValue returns Nothing and ToString fails; Resume
            ' Next then leaves strCurrentUser empty.
            strCurrentUser = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI", "LastLoggedOnSAMUser", "").ToString()

            If strCurrentUser <> "" Then

                If InStr(strCurrentUser, "\") <> 0 Then

                    strCurrentUser = Strings.Right(strCurrentUser, Len(strCurrentUser) - InStr(strCurrentUser, "\"))

                End If

                LoggedOnUserName = strCurrentUser

            End If

        End If

        Exit Function

errorhandler:

        Resume Next

    End Function

    ''' <summary>
    ''' Each call opens, appends and closes the file, so no handle stays open between writes;
    ''' LoggingFileName must be set first. An empty LogMessage2 is treated as absent.
    ''' </summary>
    Public Sub WriteToLog(LogMessage1 As String, Optional LogMessage2 As String = "")

        Dim LogMessage As String

        Using sw As StreamWriter = File.AppendText(LoggingFileName)

            If LogMessage2 <> "" Then

                LogMessage = LogMessage1 & " - " & LogMessage2

            Else

                LogMessage = LogMessage1

            End If

            sw.WriteLine(LogMessage)

        End Using

    End Sub
    Public Sub WriteToLogWithDate(LogMessage1 As String, Optional LogMessage2 As String = "")

        Dim LogMessage As String

        Using sw As StreamWriter = File.AppendText(LoggingFileName)

            If LogMessage2 <> "" Then

                LogMessage = LogMessage1 & " - " & LogMessage2

            Else

                LogMessage = LogMessage1

            End If

            ' Writes "<long date> <long time> - message" in the current culture.
            sw.WriteLine("{0} {1} - {2}", Date.Now.ToLongDateString, Date.Now.ToLongTimeString, LogMessage)

        End Using

    End Sub
    Public Sub WriteXMLFileIntoLog(XMLFileNameUsed As String)

        ' Copies the XML file's text as it is, with no line break added before or after it.
        File.AppendAllText(LoggingFileName, File.ReadAllText(XMLFileNameUsed))

    End Sub
    Public Sub WriteLogBlankLine()

        Using sw As StreamWriter = File.AppendText(LoggingFileName)

            sw.WriteLine(" ")

        End Using

    End Sub
    Public Sub WriteLogDivider()

        Using sw As StreamWriter = File.AppendText(LoggingFileName)

            sw.WriteLine("--------------------------------------------------------------")

        End Using

    End Sub
    Public Sub WriteLogSectionHeader(LogHeaderMessage As String)

        Using sw As StreamWriter = File.AppendText(LoggingFileName)

            sw.WriteLine("* * * * * * * * * * {0} * * * * * * * * * *", LogHeaderMessage)

        End Using

    End Sub

    ''' <summary>
    ''' Err.Number and Err.Description of the error being handled, for WriteToErrorLogFile.
    ''' </summary>
    Public Function ERROR_NUMBER_AND_DESCRIPTION() As String
        Return "Error " & Err.Number & ": " & Err.Description
    End Function

    ''' <summary>
    ''' Appends a dated line naming the section and its error to the error log in LoggingPathInUse,
    ''' beside the report. Called from error handlers, so a log that cannot be written is skipped.
    ''' </summary>
    Public Sub WriteToErrorLogFile(Section As String, ErrorNumber As String)

        On Error Resume Next

        Directory.CreateDirectory(LoggingPathInUse)
        File.AppendAllText(Path.Combine(LoggingPathInUse, "[" & strCompanyBranding & "_WEA_Errors].txt"), Date.Now.ToLongDateString & " " & Date.Now.ToLongTimeString & " - " & Section & " - " & ErrorNumber & vbNewLine)

    End Sub

    ''' <summary>
    ''' The branding name: it names the logging folder and the report files "[<branding>_WEA]*.txt".
    ''' A constant, because LoggingFilePath reads it while the module's fields are initialised.
    ''' </summary>
    Public Const strCompanyBranding As String = "ObreLia"
    Public LoggingFileName As String
    Public LoggingFileNameBase As String
    Public LoggingFilePath As String = String.Format(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\" & strCompanyBranding & "\" & My.Application.Info.Title & "\LOGS\")
    Public LoggingPathInUse As String
    Public NetStatIsRunning As Boolean
    Public ProcessUsersList(100) As String
    Public Office365InstalledLanguages() As String
    Public Office64BitInstalled As Boolean
    Public Office32BitInstalled As Boolean
    Public Office2013VersionInstalled As String
    Public Office2016VersionInstalled As String
    Public Office365LanguageSupportHelpLanguageTag As String
    Public Office365LanguageSupportPreferredEditingLanguage As String
    Public Office365LanguageSupportPreviousPreferredEditingLanguage As String
    Public Office365LanguageSupportUIFallbackLanguages As String
    Public Office365LanguageSupportUILanguageTag As String
    Public OutlookDefaultProfile As String
    Public PingIsRunning As Boolean
    Public ReturnCodeForBackgroundWorker As Long
    Public RunAuto As Boolean
    Public RunHidden As Boolean
    Public SCCMEvaluationBeginSendReport As String
    Public SCCMEvaluationEndSendReport As String
    Public SCCMLastEvalStartTime As String
    Public SCCMLastEvalTime As String
    Public SCCMLastEvalMissTime As String
    Public SCCMLastKnownValidSCCMManagementMPoint As String
    Public SCCMLastSiteCode As String
    Public SEPEngineAVStatus As String
    Public SEPEngineASStatus As String
    Public SEPEngineFWStatus As String
    Public SEPEngineLastServerIP As String
    Public SEPEngineLastSuccessfulScanDateTime As String
    Public SEPEngineLatestVirusDefsDate As String
    Public SEPInstallPath As String
    Public SEPProductName As String
    Public SEPProductVersion As String

    <DllImport("user32.dll", EntryPoint:="SetScrollPos")>
    Public Function SetScrollPos(
                            ByVal hWnd As IntPtr,
                            ByVal nBar As Integer,
                            ByVal nPos As Integer,
                            ByVal bRedraw As Boolean) As Integer

    End Function
    Public Const EM_LINESCROLL As Integer = &HB6
    Public Const mUnknown As String = "Unknown"
    Public Const SB_VERT As Integer = &H1
    Public Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As IntPtr, ByVal dwMaximumWorkingSetSize As IntPtr) As Integer
    Public SkypeForBusiness15AutoOpenMainWindowWhenStartup As String
    Public SkypeForBusiness15ServerSipUri As String
    Public SkypeForBusiness15AutoSignInWhenUserSessionStarts As String
    Public SkypeForBusiness15LyncEntryName As String
    Public SkypeForBusiness15SavePassword As String
    Public SkypeForBusiness15SigninEverAttempted As String
    Public SkypeForBusiness16AutoOpenMainWindowWhenStartup As String
    Public SkypeForBusiness16ServerSipUri As String
    Public SkypeForBusiness16AutoSignInWhenUserSessionStarts As String
    Public SkypeForBusiness16LyncEntryName As String
    Public SkypeForBusiness16SavePassword As String
    Public SkypeForBusiness16SigninEverAttempted As String
    Public StartUpGetComputerSystemInformationScanComplete As Boolean
    Public strBiosFeatures As New System.Collections.ObjectModel.Collection(Of String)
    Public strBiosManufacturer As String
    Public strBiosName As String
    Public strBiosReleaseDate As String
    Public strBiosSmBiosVersion As String
    Public strBiosVersion As String
    Public strCpuAddressWidth As String
    Public strCpuDescription As String
    Public strCpuFsbSpeed As String
    Public strCpuL2CacheSize As String
    Public strCpuL2CacheSpeed As String
    Public strCpuManufacturer As String
    Public strCpuName As String
    Public strCpuPowerManagementCapabilities As String
    Public strCpuProcessorId As String
    Public strCpuSocket As String
    Public strCpuSpeed As String
    Public strCurrentUser As String
    Public strCurrentUserDomain As String
    Public strDisplayLanguage As String
    ''' <summary>
    ''' Read once when the module starts; it is an empty string when the key exists but the value
    ''' does not.
    ''' </summary>
    Public strDynamicSiteName As String = Registry.GetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\services\Netlogon\Parameters", "DynamicSiteName", "").ToString
    Public strFilterApplyStatus As String
    Public strFreeCDriveSpace As String
    ''' <summary>
    ''' Bound 50 gives 51 slots, indexes 0 to 50.
    ''' </summary>
    Public strGridTabFilterSettings(50) As clsFilterList
    Public strHostName As String = System.Environment.GetEnvironmentVariable("COMPUTERNAME")
    Public strIPAddress As String

    ''' <summary>
    ''' Runs a WMI process query when the module is first used, so the first access to any member
    ''' here pays for it.
    ''' </summary>
    Public strLoggedOnUserName As String = UCase(LoggedOnUserName())

    Public strSelectedFullADUserReportDomain As String = ""
    Public strSelectedFUllADComputerReportDomain As String = ""
    Public strSelectedFullADUserReportOU As String = ""
    Public strSelectedFUllADComputerReportOU As String = ""
    Public strVidController As New System.Collections.ObjectModel.Collection(Of String)
    Public strVidPrimaryScreenDimensions As String
    Public strVidPrimaryScreenWorkingArea As String
    Public strVidQuaternaryScreenDimensions As String
    Public strVidQuaternaryScreenWorkingArea As String
    Public strVidSecondaryScreenDimensions As String
    Public strVidSecondaryScreenWorkingArea As String
    Public strVidTertiaryScreenDimensions As String
    Public strVidTertiaryScreenWorkingArea As String
    Public strVidRam As New System.Collections.ObjectModel.Collection(Of String)
    Public strVidRefreshRate As New System.Collections.ObjectModel.Collection(Of String)
    Public strVidScreenColors As New System.Collections.ObjectModel.Collection(Of String)
    Public MainGroupReturnValue As Boolean
    Public StartProcessList(1000) As RunningProcess
    Public StartProcessList2 As New List(Of RunningProcess)

    Public TotalAddInItems As Integer
    Public TotalOpenApplication As Integer
    Public TotalStartInstalledItems As Integer
    Public TotalStartProcessItems As Integer
    Public Test64BitDialog As Boolean = False
    Public TraceRTIsRunning As Boolean
    Public UpdateProcessIsRunning As Boolean
    Public UpdateProcessStartTime As DateTime
    Public UserSelectedLoggingPath As String
    Public WeWantToRemindGrooveUsers As Boolean = True
    Public WordToUseForNotRunningText As String
    Public WordToUseForRunningText As String
    Public XMLRoot As String

    Public Sub SetColumnWidthForDataGrid(objSelectedGrid As DataGridView, SpecificSize As Integer)

        If Not IsNothing(objSelectedGrid) Then

            For columnIndex As Integer = 0 To objSelectedGrid.ColumnCount - 1

                ' With 0, each column's current width becomes its floor, so the header auto-size
                ' below can widen a column but never narrow it.
                If SpecificSize = 0 Then

                    objSelectedGrid.Columns(columnIndex).MinimumWidth = objSelectedGrid.Columns(columnIndex).Width

                Else

                    objSelectedGrid.Columns(columnIndex).MinimumWidth = SpecificSize

                End If

            Next

            ResizeDataGridViewColumns(objSelectedGrid, DataGridViewAutoSizeColumnMode.ColumnHeader)
            ' Row auto-sizing is switched off so rows keep their height after the column change.
            objSelectedGrid.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            Application.DoEvents()

        End If

    End Sub

    Public Sub ResizeDataGridViewColumns(ByRef referenceDataGridView As DataGridView, ByVal resizeStyle As DataGridViewAutoSizeColumnMode)

        referenceDataGridView.SuspendLayout()

        For referenceColumnIndex As Integer = 0 To referenceDataGridView.Columns.Count - 1

            ' The mode stays set on the column, so later data changes keep sizing it to the
            ' header.
            referenceDataGridView.Columns.Item(referenceColumnIndex).AutoSizeMode = resizeStyle

        Next

        referenceDataGridView.ResumeLayout()
        referenceDataGridView.Refresh()

    End Sub

    ''' <summary>
    ''' objDate is late bound and must expose HighPart and LowPart.
    ''' </summary>
    Public Function Integer8Date(ByVal objDate As Object, ByVal lngBias As Long) As Date

        Dim lngAdjust As Long
        Dim lngHigh As Long
        Dim lngLow As Long
        Dim dtmDate As Double
        lngAdjust = lngBias

        lngHigh = objDate.HighPart
        lngLow = objDate.LowPart

        ' LowPart arrives as a signed 32-bit value; when it is negative its true value is lngLow +
        ' 2^32, so one is carried into the high part instead.
        If lngLow < 0 Then lngHigh = lngHigh + 1
        ' A zero value leaves the bias off, so it stays on the 1601 base instead of being shifted
        ' by the time-zone offset.
        If (lngHigh = 0) And (lngLow = 0) Then lngAdjust = 0

        ' Integer8 counts 100-nanosecond ticks, so dividing by 600,000,000 (60 s × 10,000,000
        ' ticks) gives minutes, and lngBias minutes are then taken away.
        dtmDate = (CDbl(lngHigh) * 2 ^ 32 + lngLow) / CDbl(600000000) - lngAdjust

        ' Minutes to days, the unit Date.FromOADate expects.
        dtmDate = dtmDate / 60 / 24
        On Error Resume Next

        ' OLE Automation dates count from 30 December 1899.
        Dim LongDateDifference As Double = DateDiff(DateInterval.Day, #1/1/1601#, #12/30/1899#)

        Integer8Date = Date.FromOADate(dtmDate - LongDateDifference)

        ' A value FromOADate cannot take makes it throw, and the result then falls back to the
        ' 1601 base date.
        If Err.Number <> 0 Then

            On Error GoTo 0
            Integer8Date = #1/1/1601#

        End If

        On Error GoTo 0

    End Function
    Public Sub ResizeListViewColumns(ByRef referenceListView As ListView, ByVal resizeStyle As ColumnHeaderAutoResizeStyle)

        referenceListView.SuspendLayout()

        For referenceColumnIndex As Integer = 0 To referenceListView.Columns.Count - 1

            referenceListView.Columns.Item(referenceColumnIndex).AutoResize(resizeStyle)

        Next

        referenceListView.ResumeLayout()
        referenceListView.Refresh()

    End Sub

    ''' <summary>
    ''' An uppercase letter starts a new word only when the next character is not uppercase, and the
    ''' first letter never does: "MaxClockSpeed" gives "Max", "Clock", "Speed", and "MyURLText"
    ''' gives "MyURL", "Text". Null or empty input gives an empty array; any error gives one empty
    ''' string.
    ''' </summary>
    Public Function SplitUppercase(source As String) As String()

        Try

            If String.IsNullOrEmpty(source) Then

                Return New String() {}

            End If

            If source.Length = 0 Then

                Return New String() {""}

            End If

            Dim words As New Specialized.StringCollection()

            Dim wordStartIndex As Integer = 0

            Dim letters() As Char = source.ToCharArray()

            Dim uppercaseLetter As Char

            ' skip the first letter. example: "MyText", M will not split.
            For i As Integer = 1 To letters.Length - 1

                uppercaseLetter = letters(i)
                If [Char].IsUpper(uppercaseLetter) Then

                    ' we found an UpperCase letter, this indicate a start of a new word
                    ' example: "MyText", T is an UpperCase letter, MyText contain two words, My and Text
                    If (i + 1 < letters.Length) AndAlso (Not ([Char].IsUpper(letters(i + 1)))) Then

                        'avoid cut series of UpperCase letters, example: "MyURLText", only cut before the "T" letter

                        'add a new word
                        words.Add(New String(letters, wordStartIndex, (i - wordStartIndex)))

                        'move the wordStartIndex to current index
                        wordStartIndex = i

                    End If

                End If
            Next

            ' add last word
            words.Add(New String(letters, wordStartIndex, (letters.Length - wordStartIndex)))

            ' The bound is words.Count, so the array has one slot more than there are words, and
            ' that last slot stays Nothing.
            Dim wordsArray(words.Count) As String
            words.CopyTo(wordsArray, 0)

            Return wordsArray

        Catch ex As Exception
            Return New String() {""}

        End Try
    End Function
    Public Function SplitUppercaseToString(source As String) As String

        ' String.Join treats the Nothing slot as empty, leaving a trailing space that Trim
        ' removes; "MaxClockSpeed" becomes "Max Clock Speed".
        Return String.Join(" ", SplitUppercase(source)).Trim()

    End Function

    Public Sub WriteSystemInformationToLog()

        ' Any failing statement is skipped by Resume Next, so a missing value drops that one log
        ' line and the summary carries on.
        On Error GoTo ReturnLogWriteError

        Dim strBits As String
        Dim strVidController As String = ""

        WriteLogSectionHeader("The Computer System's Information")

        If Environment.Is64BitOperatingSystem = False Then

            strBits = "32-bit"

        Else

            strBits = "64-bit"

        End If

        Dim LogWMIInfo As New WMI

        WriteToLog("")
        WriteToLog("Operating System Version: " & My.Computer.Info.OSFullName & " - " & LogWMIInfo.OSVersion.ToString & " - " & strBits)
        WriteToLog("Computer Name: " & My.Computer.Name.ToString)
        WriteToLog("Computer Language: " & Globalization.CultureInfo.CurrentCulture.DisplayName)
        WriteToLog("Current Date/Time: " & Date.Now.ToLongDateString & "  " & Date.Now.ToLongTimeString)
        WriteToLog("")

        With LogWMIInfo

            WriteToLog("Operating System Installation Date: " & ManagementDateTimeConverter.ToDateTime(.WindowsInstallDate.ToString))
            WriteToLog("Operating System Last Reboot Date: " & ManagementDateTimeConverter.ToDateTime(.WindowsBootDate.ToString))
            WriteToLog("Computer Manufacturer: " & .Manufacturer.ToString)
            WriteToLog("Computer Model: " & .Model.ToString)
            WriteToLog("System Type: " & .SystemType.ToString)
            ' Takes the text already shown on the main form, so that label must be filled before
            ' this runs.
            WriteToLog(Windows_Environment_Assessment_Standard.lblBiosVersion.Text)
            WriteToLog("Windows Directory: " & .WindowsDirectory.ToString)

        End With

        WriteToLog("")

        Dim winquery1 As New ManagementObjectSearcher("Select * from Win32_Processor")
        Dim propertyCollection1 = winquery1.Get

        ' One line per processor object, but the speed shown comes from LogWMIInfo, not from that
        ' object.
        For Each winprop1 As ManagementObject In propertyCollection1

            WriteToLog("Processor " & winprop1("name").ToString & " - Running at " & LogWMIInfo.ProcessorMaxClockSpeed.ToString & " Mhz")

        Next

        WriteToLog("Number of Processor Cores:  " & LogWMIInfo.ProcessorNumberOfCores.ToString & " / Logical: " & LogWMIInfo.ProcessorNumberOfLogicalProcessors.ToString)

        ' ConvertMemorySize takes a Single, so the ULong byte count is converted on the way in.
        Dim strMemDetails As String = ConvertMemorySize(My.Computer.Info.TotalPhysicalMemory)

        WriteToLog("Memory: " & strMemDetails & " RAM")
        WriteToLog("")

        Dim objWMIService As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_VideoController")
        Dim colItems As ManagementObjectCollection = objWMIService.Get()
        Dim item As ManagementObject

        ' Only the last controller's name survives the loop.
        For Each item In colItems

            ' For one video card
            strVidController = item.GetPropertyValue("Name").ToString

        Next

        WriteToLog("Computer Display Info: " & strVidController)

        Dim ScreenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim ScreenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

        WriteToLog("Screen Resolution: " & ScreenWidth & " X " & ScreenHeight)
        WriteToLog("")
        WriteToLog("Total Physical Memory: " & My.Computer.Info.TotalPhysicalMemory.ToString)
        WriteToLog("Total Virtual Memory: " & My.Computer.Info.TotalVirtualMemory.ToString)
        WriteToLog("Available Virtual Memory: " & My.Computer.Info.AvailableVirtualMemory.ToString)
        WriteToLog("Available Physical Memory: " & My.Computer.Info.AvailablePhysicalMemory.ToString)
        WriteToLog("Network Available: " & My.Computer.Network.IsAvailable.ToString)
        WriteToLog("")
        WriteToLog("Additional Info:")
        WriteToLog("Scroll Lock: " & My.Computer.Keyboard.ScrollLock)
        WriteToLog("Num Lock: " & My.Computer.Keyboard.NumLock)
        WriteToLog("Caps Lock: " & My.Computer.Keyboard.CapsLock)
        WriteToLog("")
        Call WriteLogDivider()
        Call WriteLogBlankLine()

        Exit Sub

ReturnLogWriteError:

        Resume Next

    End Sub

    ''' <summary>
    ''' The text of a Win32_BIOS BiosCharacteristics code (the SMBIOS characteristics list); the
    ''' reserved codes and any code out of the list give "".
    ''' </summary>
    Public Function ReturnBiosFeature(Code As Integer) As String

        Dim Features() As String = {
            "", "", "Unknown", "BIOS Characteristics Not Supported", "ISA is supported",
            "MCA is supported", "EISA is supported", "PCI is supported",
            "PC Card (PCMCIA) is supported", "Plug and Play is supported", "APM is supported",
            "BIOS is Upgradeable (Flash)", "BIOS shadowing is allowed", "VL-VESA is supported",
            "ESCD support is available", "Boot from CD is supported",
            "Selectable Boot is supported", "BIOS ROM is socketed",
            "Boot From PC Card (PCMCIA) is supported",
            "EDD (Enhanced Disk Drive) Specification is supported",
            "Int 13h - Japanese Floppy for NEC 9800 1.2mb (3.5"", 1k Bytes/Sector, 360 RPM) is supported",
            "Int 13h - Japanese Floppy for Toshiba 1.2mb (3.5"", 360 RPM) is supported",
            "Int 13h - 5.25"" / 360 KB Floppy Services are supported",
            "Int 13h - 5.25"" /1.2MB Floppy Services are supported",
            "Int 13h - 3.5"" / 720 KB Floppy Services are supported",
            "Int 13h - 3.5"" / 2.88 MB Floppy Services are supported",
            "Int 5h, Print Screen Service is supported",
            "Int 9h, 8042 Keyboard services are supported",
            "Int 14h, Serial Services are supported", "Int 17h, printer services are supported",
            "Int 10h, CGA/Mono Video Services are supported", "NEC PC-98", "ACPI is supported",
            "USB Legacy is supported", "AGP is supported", "I2O boot is supported",
            "LS-120 boot is supported", "ATAPI ZIP Drive boot is supported",
            "1394 boot is supported", "Smart Battery is supported"}

        If Code < 0 Or Code > UBound(Features) Then Return ""
        Return Features(Code)

    End Function

    Public Function GetOSProductId() As String

        Return Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductId", "").ToString

    End Function

    ''' <summary>
    ''' Decodes the product key from bytes 52 to 66 of DigitalProductId: a 25-digit base-24 number
    ''' over the key alphabet. From Windows 8 on, bit 3 of byte 66 is set and the number's first
    ''' digit gives where the letter N goes among the other 24.
    ''' </summary>
    Public Function GetOSProductKey() As String

        ' A copy: the decoding below overwrites the bytes, and Mono's registry hands out the very
        ' array it keeps, so a second call would decode the overwritten bytes.
        Dim DigitalProductId() As Byte = Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "DigitalProductId", Nothing).Clone()
        Dim KeyChars As String = "BCDFGHJKMPQRTVWXY2346789"
        Dim ProductKey As String = ""
        Dim Current As Integer
        Dim IsWindows8 As Integer = (DigitalProductId(66) \ 8) And 1

        DigitalProductId(66) = DigitalProductId(66) And &HF7

        For i As Integer = 24 To 0 Step -1
            Current = 0
            For j As Integer = 14 To 0 Step -1
                Current = Current * 256 + DigitalProductId(j + 52)
                DigitalProductId(j + 52) = Current \ 24
                Current = Current Mod 24
            Next
            ProductKey = KeyChars(Current) & ProductKey
        Next

        ' The last digit worked out is the first of the key; it places the N.
        If IsWindows8 = 1 Then ProductKey = ProductKey.Substring(1, Current) & "N" & ProductKey.Substring(Current + 1)

        Return ProductKey.Substring(0, 5) & "-" & ProductKey.Substring(5, 5) & "-" & ProductKey.Substring(10, 5) & "-" & ProductKey.Substring(15, 5) & "-" & ProductKey.Substring(20, 5)

    End Function
End Module
